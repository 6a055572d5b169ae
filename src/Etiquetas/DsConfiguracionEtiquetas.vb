''' <summary>
''' Typed DataSet DsConfiguracionEtiquetas, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsConfiguracionEtiquetas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the schema in code: each table's constructor sets its own TableName, and the Modelo
    ''' and TipoEtiqueta properties below find their tables again by those same strings, so a name
    ''' changed in one place and not the other breaks the lookup.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsConfiguracionEtiquetas"
        Me.Tables.Add(New ModeloDataTable())
        Me.Tables.Add(New TipoEtiquetaDataTable())
    End Sub

    ''' <summary>
    ''' Clone copies structure only, never rows. The CType succeeds because DataSet.Clone creates
    ''' the copy with this object's runtime type, so callers get an empty DsConfiguracionEtiquetas
    ''' with both typed tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfiguracionEtiquetas = CType(MyBase.Clone, DsConfiguracionEtiquetas)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Modelo() As ModeloDataTable
        Get
            ' The lookup runs by name on every access. If no table is called "Modelo", Tables
            ' returns Nothing, so this property returns Nothing and the caller fails later with a
            ' NullReferenceException.
            Return CType(Me.Tables("Modelo"), ModeloDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property TipoEtiqueta() As TipoEtiquetaDataTable
        Get
            ' Follows the same name rule as Modelo: the string must equal the TableName set in the
            ' TipoEtiquetaDataTable constructor.
            Return CType(Me.Tables("TipoEtiqueta"), TipoEtiquetaDataTable)
        End Get
    End Property

    Partial Public Class ModeloDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModeloRow)

        ''' <summary>
        ''' Adds thirteen columns by name and type. Only Codigo gets a constraint; every other
        ''' column accepts DBNull by default.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Modelo"
            Me.Columns.Add("Codigo", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.Columns.Add("EtiquetaEspaciadoV", GetType(Decimal))
            Me.Columns.Add("EtiquetaEspaciadoH", GetType(Decimal))
            Me.Columns.Add("EtiquetaAltura", GetType(Decimal))
            Me.Columns.Add("EtiquetaAnchura", GetType(Decimal))
            Me.Columns.Add("PapelOrientacionVertical", GetType(Boolean))
            Me.Columns.Add("PapelAltura", GetType(Decimal))
            Me.Columns.Add("PapelAnchura", GetType(Decimal))
            Me.Columns.Add("PapelMargenInferior", GetType(Decimal))
            Me.Columns.Add("PapelMargenSuperior", GetType(Decimal))
            Me.Columns.Add("PapelMargenDerecho", GetType(Decimal))
            Me.Columns.Add("PapelMargenIzquierdo", GetType(Decimal))
            ' Making Codigo the primary key makes it unique and non-nullable. With a row whose
            ' Codigo is 5 already in the table, adding another row with 5 throws
            ' ConstraintException. The key also lets callers use Rows.Find(codigo).
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Codigo")}
        End Sub

        ''' <summary>
        ''' Each column accessor resolves its column by name on every call. If the string drifts
        ''' from the one used in the constructor, it returns Nothing rather than failing here.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Codigo")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        Public ReadOnly Property EtiquetaEspaciadoVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("EtiquetaEspaciadoV")
            End Get
        End Property

        Public ReadOnly Property EtiquetaEspaciadoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("EtiquetaEspaciadoH")
            End Get
        End Property

        Public ReadOnly Property EtiquetaAlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("EtiquetaAltura")
            End Get
        End Property

        Public ReadOnly Property EtiquetaAnchuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("EtiquetaAnchura")
            End Get
        End Property

        Public ReadOnly Property PapelOrientacionVerticalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelOrientacionVertical")
            End Get
        End Property

        Public ReadOnly Property PapelAlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelAltura")
            End Get
        End Property

        Public ReadOnly Property PapelAnchuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelAnchura")
            End Get
        End Property

        Public ReadOnly Property PapelMargenInferiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenInferior")
            End Get
        End Property

        Public ReadOnly Property PapelMargenSuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenSuperior")
            End Get
        End Property

        Public ReadOnly Property PapelMargenDerechoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenDerecho")
            End Get
        End Property

        Public ReadOnly Property PapelMargenIzquierdoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenIzquierdo")
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in the row collection, not by Codigo. Item(0) is the first row held,
        ''' and an index past the end throws IndexOutOfRangeException. To look up by key, use
        ''' Rows.Find instead.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ModeloRow
            Get
                Return CType(Me.Rows(index), ModeloRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from this table's NewModeloRow. Rows.Add throws ArgumentException for
        ''' a row that already belongs to a table, and it also rejects a duplicate or null Codigo.
        ''' </summary>
        Public Overloads Sub AddModeloRow(ByVal row As ModeloRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Requires all thirteen values. The eleven Decimal arguments share a type, so passing them
        ''' in the wrong order compiles without error. Here paper height and width come before the
        ''' margins, and the margins run bottom, top, right, left.
        ''' </summary>
        Public Overloads Function AddModeloRow(ByVal Codigo As Integer, ByVal Descripcion As String, ByVal EtiquetaEspaciadoV As Decimal, ByVal EtiquetaEspaciadoH As Decimal, ByVal EtiquetaAltura As Decimal, ByVal EtiquetaAnchura As Decimal, ByVal PapelOrientacionVertical As Boolean, ByVal PapelAltura As Decimal, ByVal PapelAnchura As Decimal, ByVal PapelMargenInferior As Decimal, ByVal PapelMargenSuperior As Decimal, ByVal PapelMargenDerecho As Decimal, ByVal PapelMargenIzquierdo As Decimal) As ModeloRow
            Dim row As ModeloRow = CType(Me.NewRow, ModeloRow)
            row("Codigo") = Codigo
            row("Descripcion") = Descripcion
            row("EtiquetaEspaciadoV") = EtiquetaEspaciadoV
            row("EtiquetaEspaciadoH") = EtiquetaEspaciadoH
            row("EtiquetaAltura") = EtiquetaAltura
            row("EtiquetaAnchura") = EtiquetaAnchura
            row("PapelOrientacionVertical") = PapelOrientacionVertical
            row("PapelAltura") = PapelAltura
            row("PapelAnchura") = PapelAnchura
            row("PapelMargenInferior") = PapelMargenInferior
            row("PapelMargenSuperior") = PapelMargenSuperior
            row("PapelMargenDerecho") = PapelMargenDerecho
            row("PapelMargenIzquierdo") = PapelMargenIzquierdo
            ' The key check happens on this call. If Codigo is a duplicate, Rows.Add throws, the
            ' row stays detached and nothing is returned.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached row whose columns hold DBNull until they are set. The row joins the
        ''' table only through AddModeloRow, and reading a typed property before setting it throws.
        ''' </summary>
        Public Function NewModeloRow() As ModeloRow
            Return CType(Me.NewRow, ModeloRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted as DataRow.Delete
        ''' would. Change tracking such as GetChanges therefore never reports the removal.
        ''' </summary>
        Public Sub RemoveModeloRow(ByVal row As ModeloRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' DataTable.Clone and Copy call this, so their results stay ModeloDataTable instead of a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModeloDataTable()
        End Function

        ''' <summary>
        ''' This is how NewRow produces ModeloRow objects. Without it, the casts in Item and
        ''' NewModeloRow would throw InvalidCastException.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModeloRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds row arrays, so arrays returned
        ''' from the table hold ModeloRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModeloRow)
        End Function
    End Class

    Partial Public Class ModeloRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend access means code outside the assembly cannot construct rows directly and gets
        ''' them through the table's NewRow path.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Codigo() As Integer
            Get
                ' The getter casts the stored object directly. If the value is DBNull the cast
                ' throws InvalidCastException, so call IsCodigoNull first when the row may be
                ' detached and unset.
                Return CType(Me("Codigo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Codigo") = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull("Codigo")
        End Function

        Public Sub SetCodigoNull()
            ' On a row already in the table, this throws NoNullAllowedException because the
            ' primary key forbids null. On a detached row it stores DBNull, but Rows.Add will then
            ' refuse the row.
            Me("Codigo") = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                ' Descripcion is nullable. Converting a stored DBNull to String throws instead of
                ' returning Nothing, so guard reads with IsDescripcionNull.
                Return CType(Me("Descripcion"), String)
            End Get
            Set(ByVal value As String)
                Me("Descripcion") = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull("Descripcion")
        End Function

        Public Sub SetDescripcionNull()
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

        Public Property EtiquetaEspaciadoV() As Decimal
            Get
                ' Every Decimal getter follows the same rule: a column left as DBNull makes the
                ' cast throw, never returning 0. For example, reading EtiquetaEspaciadoV on a
                ' fresh NewModeloRow throws until a value is assigned.
                Return CType(Me("EtiquetaEspaciadoV"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EtiquetaEspaciadoV") = value
            End Set
        End Property

        Public Function IsEtiquetaEspaciadoVNull() As Boolean
            Return Me.IsNull("EtiquetaEspaciadoV")
        End Function

        Public Sub SetEtiquetaEspaciadoVNull()
            Me("EtiquetaEspaciadoV") = Global.System.Convert.DBNull
        End Sub

        Public Property EtiquetaEspaciadoH() As Decimal
            Get
                Return CType(Me("EtiquetaEspaciadoH"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EtiquetaEspaciadoH") = value
            End Set
        End Property

        Public Function IsEtiquetaEspaciadoHNull() As Boolean
            Return Me.IsNull("EtiquetaEspaciadoH")
        End Function

        Public Sub SetEtiquetaEspaciadoHNull()
            Me("EtiquetaEspaciadoH") = Global.System.Convert.DBNull
        End Sub

        Public Property EtiquetaAltura() As Decimal
            Get
                Return CType(Me("EtiquetaAltura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EtiquetaAltura") = value
            End Set
        End Property

        Public Function IsEtiquetaAlturaNull() As Boolean
            Return Me.IsNull("EtiquetaAltura")
        End Function

        Public Sub SetEtiquetaAlturaNull()
            Me("EtiquetaAltura") = Global.System.Convert.DBNull
        End Sub

        Public Property EtiquetaAnchura() As Decimal
            Get
                Return CType(Me("EtiquetaAnchura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EtiquetaAnchura") = value
            End Set
        End Property

        Public Function IsEtiquetaAnchuraNull() As Boolean
            Return Me.IsNull("EtiquetaAnchura")
        End Function

        Public Sub SetEtiquetaAnchuraNull()
            Me("EtiquetaAnchura") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelOrientacionVertical() As Boolean
            Get
                ' A null flag is not read as False; the cast throws.
                ' IsPapelOrientacionVerticalNull is the only way to tell "not set" apart from
                ' False.
                Return CType(Me("PapelOrientacionVertical"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PapelOrientacionVertical") = value
            End Set
        End Property

        Public Function IsPapelOrientacionVerticalNull() As Boolean
            Return Me.IsNull("PapelOrientacionVertical")
        End Function

        Public Sub SetPapelOrientacionVerticalNull()
            Me("PapelOrientacionVertical") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelAltura() As Decimal
            Get
                ' Paper size is stored separately from the label size columns, and no code here
                ' checks that labels or margins fit within the paper.
                Return CType(Me("PapelAltura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelAltura") = value
            End Set
        End Property

        Public Function IsPapelAlturaNull() As Boolean
            Return Me.IsNull("PapelAltura")
        End Function

        Public Sub SetPapelAlturaNull()
            Me("PapelAltura") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelAnchura() As Decimal
            Get
                Return CType(Me("PapelAnchura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelAnchura") = value
            End Set
        End Property

        Public Function IsPapelAnchuraNull() As Boolean
            Return Me.IsNull("PapelAnchura")
        End Function

        Public Sub SetPapelAnchuraNull()
            Me("PapelAnchura") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenInferior() As Decimal
            Get
                ' The four margin getters behave alike: each throws on DBNull, and any Decimal
                ' value is accepted, including zero or negative.
                Return CType(Me("PapelMargenInferior"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenInferior") = value
            End Set
        End Property

        Public Function IsPapelMargenInferiorNull() As Boolean
            Return Me.IsNull("PapelMargenInferior")
        End Function

        Public Sub SetPapelMargenInferiorNull()
            Me("PapelMargenInferior") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenSuperior() As Decimal
            Get
                Return CType(Me("PapelMargenSuperior"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenSuperior") = value
            End Set
        End Property

        Public Function IsPapelMargenSuperiorNull() As Boolean
            Return Me.IsNull("PapelMargenSuperior")
        End Function

        Public Sub SetPapelMargenSuperiorNull()
            Me("PapelMargenSuperior") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenDerecho() As Decimal
            Get
                Return CType(Me("PapelMargenDerecho"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenDerecho") = value
            End Set
        End Property

        Public Function IsPapelMargenDerechoNull() As Boolean
            Return Me.IsNull("PapelMargenDerecho")
        End Function

        Public Sub SetPapelMargenDerechoNull()
            Me("PapelMargenDerecho") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenIzquierdo() As Decimal
            Get
                Return CType(Me("PapelMargenIzquierdo"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenIzquierdo") = value
            End Set
        End Property

        Public Function IsPapelMargenIzquierdoNull() As Boolean
            Return Me.IsNull("PapelMargenIzquierdo")
        End Function

        Public Sub SetPapelMargenIzquierdoNull()
            ' Allowed on any attached row, because only Codigo is non-nullable.
            Me("PapelMargenIzquierdo") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class TipoEtiquetaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoEtiquetaRow)

        ''' <summary>
        ''' A second keyed table with the same Codigo and Descripcion pattern as Modelo. No
        ''' DataRelation in this dataset links the two tables.
        ''' </summary>
        Public Sub New()
            Me.TableName = "TipoEtiqueta"
            Me.Columns.Add("Codigo", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
            ' The primary key makes Codigo unique and non-null, so a duplicate code throws
            ' ConstraintException when the row is added.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Codigo")}
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Codigo")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position, not by Codigo. An out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TipoEtiquetaRow
            Get
                Return CType(Me.Rows(index), TipoEtiquetaRow)
            End Get
        End Property

        Public Overloads Sub AddTipoEtiquetaRow(ByVal row As TipoEtiquetaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds immediately. If another row already has this Codigo, Rows.Add throws and the
        ''' returned row is never produced.
        ''' </summary>
        Public Overloads Function AddTipoEtiquetaRow(ByVal Codigo As Integer, ByVal Descripcion As String) As TipoEtiquetaRow
            Dim row As TipoEtiquetaRow = CType(Me.NewRow, TipoEtiquetaRow)
            row("Codigo") = Codigo
            row("Descripcion") = Descripcion
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' The new row is detached, with both columns DBNull, until it is passed to
        ''' AddTipoEtiquetaRow.
        ''' </summary>
        Public Function NewTipoEtiquetaRow() As TipoEtiquetaRow
            Return CType(Me.NewRow, TipoEtiquetaRow)
        End Function

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so GetChanges will not list it.
        ''' </summary>
        Public Sub RemoveTipoEtiquetaRow(ByVal row As TipoEtiquetaRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Keeps Clone and Copy of this table typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipoEtiquetaDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow yield TipoEtiquetaRow, which the casts in Item and NewTipoEtiquetaRow rely
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipoEtiquetaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipoEtiquetaRow)
        End Function
    End Class

    Partial Public Class TipoEtiquetaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Rows are created only through the table's builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Codigo() As Integer
            Get
                ' Throws InvalidCastException on DBNull, which can only happen on a detached row
                ' because the key forbids null in the table.
                Return CType(Me("Codigo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Codigo") = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull("Codigo")
        End Function

        Public Sub SetCodigoNull()
            Me("Codigo") = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                ' Converting a stored DBNull to String throws, so check IsDescripcionNull before
                ' reading.
                Return CType(Me("Descripcion"), String)
            End Get
            Set(ByVal value As String)
                Me("Descripcion") = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull("Descripcion")
        End Function

        Public Sub SetDescripcionNull()
            ' Allowed on attached rows, since Descripcion carries no constraint.
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
