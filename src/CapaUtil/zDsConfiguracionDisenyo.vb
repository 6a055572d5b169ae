''' <summary>
''' Typed DataSet zDsConfiguracionDisenyo, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class zDsConfiguracionDisenyo
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the whole schema in memory each time an instance is created: three tables, then one
    ''' relation between the first two. Nothing is loaded here; rows arrive only through the Add and
    ''' New methods of the nested tables.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' The name becomes the root element when the set is written to or read from XML, so
        ' changing it changes the shape of any XML produced or expected.
        Me.DataSetName = "zDsConfiguracionDisenyo"
        Me.Tables.Add(New SeccionDataTable())
        Me.Tables.Add(New CamposAsociadosDataTable())
        Me.Tables.Add(New NivelesImpresionDataTable())
        ' Links each CamposAsociados row to the Seccion row whose codSeccion equals its Seccion
        ' value. For example, a Seccion row with codSeccion 4 has as children every
        ' CamposAsociados row holding 4. The final False creates no unique or foreign-key
        ' constraints, so a child may hold a section number with no matching Seccion row; its
        ' parent lookup then yields Nothing. Removing or renumbering a section neither cascades to
        ' the children nor is refused.
        Me.Relations.Add(New Global.System.Data.DataRelation("Seccion_CamposAsociados", Me.Tables("Seccion").Columns("codSeccion"), Me.Tables("CamposAsociados").Columns("Seccion"), False))
    End Sub

    ''' <summary>
    ''' Relies on DataSet.Clone creating a new instance of the runtime type, which is this class, so
    ''' the cast holds. The result carries the tables, columns, keys and relation but no rows.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Return CType(MyBase.Clone, zDsConfiguracionDisenyo)
    End Function

    ''' <summary>
    ''' Hidden from designer property grids; code uses it as a typed shortcut to the table instead
    ''' of looking it up by name and casting.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Seccion() As SeccionDataTable
        Get
            ' Looks the table up by name on every call, so nothing is cached. If a caller removes
            ' the table from Tables, this and the other two accessors return Nothing instead of
            ' throwing.
            Return CType(Me.Tables("Seccion"), SeccionDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property CamposAsociados() As CamposAsociadosDataTable
        Get
            Return CType(Me.Tables("CamposAsociados"), CamposAsociadosDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property NivelesImpresion() As NivelesImpresionDataTable
        Get
            Return CType(Me.Tables("NivelesImpresion"), NivelesImpresionDataTable)
        End Get
    End Property

    Partial Public Class SeccionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeccionRow)

        ''' <summary>
        ''' Every column is created nullable and with no default, so a fresh row holds DBNull in
        ''' each column until it is set. Only codSeccion loses that freedom, through the primary key
        ''' set at the end.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Seccion"
            Me.Columns.Add("codSeccion", GetType(Integer))
            Me.Columns.Add("NombreSeccion", GetType(String))
            Me.Columns.Add("Tipo", GetType(Integer))
            Me.Columns.Add("TablaBase", GetType(String))
            ' SeccionParent, SeccionCabecera, SeccionPie and SeccionCamposAsociados are plain
            ' Integer columns with no relation declared on them. Any link they express to other
            ' Seccion rows has to be followed by the caller, for instance with FindBycodSeccion.
            Me.Columns.Add("SeccionParent", GetType(Integer))
            Me.Columns.Add("SeccionCabecera", GetType(Integer))
            Me.Columns.Add("SeccionPie", GetType(Integer))
            Me.Columns.Add("SeccionCamposAsociados", GetType(Integer))
            Me.Columns.Add("Altura", GetType(Integer))
            Me.Columns.Add("AlturaMM", GetType(Integer))
            Me.Columns.Add("CodTraduc", GetType(Integer))
            Me.Columns.Add("Condicion1", GetType(String))
            Me.Columns.Add("Condicion2", GetType(String))
            Me.Columns.Add("Condicion3", GetType(String))
            Me.Columns.Add("ImprimirSeccionVacia", GetType(Boolean))
            ' Setting the key makes codSeccion unique and non-nullable. Adding a second row with
            ' codSeccion 5 throws a ConstraintException, and a row whose codSeccion is still
            ' DBNull cannot be added. FindBycodSeccion depends on this key existing.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("codSeccion")}
        End Sub

        ''' <summary>
        ''' Each column accessor fetches by name on every call. This lets callers pass a typed
        ''' DataColumn to filters, sorts or row indexers instead of repeating the string. The
        ''' DataColumnCollection lookup falls back to a case-insensitive match when no exact name
        ''' exists.
        ''' </summary>
        Public ReadOnly Property codSeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("codSeccion")
            End Get
        End Property

        Public ReadOnly Property NombreSeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NombreSeccion")
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Tipo")
            End Get
        End Property

        Public ReadOnly Property TablaBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TablaBase")
            End Get
        End Property

        Public ReadOnly Property SeccionParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SeccionParent")
            End Get
        End Property

        Public ReadOnly Property SeccionCabeceraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SeccionCabecera")
            End Get
        End Property

        Public ReadOnly Property SeccionPieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SeccionPie")
            End Get
        End Property

        ''' <summary>
        ''' Returns the column used for SeccionCamposAsociados numbers. It is distinct from the
        ''' relation column, which lives in the CamposAsociados table under the name Seccion.
        ''' </summary>
        Public ReadOnly Property SeccionCamposAsociadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SeccionCamposAsociados")
            End Get
        End Property

        Public ReadOnly Property AlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Altura")
            End Get
        End Property

        Public ReadOnly Property AlturaMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("AlturaMM")
            End Get
        End Property

        Public ReadOnly Property CodTraducColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CodTraduc")
            End Get
        End Property

        Public ReadOnly Property Condicion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Condicion1")
            End Get
        End Property

        Public ReadOnly Property Condicion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Condicion2")
            End Get
        End Property

        Public ReadOnly Property Condicion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Condicion3")
            End Get
        End Property

        Public ReadOnly Property ImprimirSeccionVaciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ImprimirSeccionVacia")
            End Get
        End Property

        ''' <summary>
        ''' Gives positional access in the current row order, not access by key. An index outside 0
        ''' to Rows.Count - 1 throws IndexOutOfRangeException. The cast succeeds because
        ''' NewRowFromBuilder makes every row of this table a SeccionRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As SeccionRow
            Get
                Return CType(Me.Rows(index), SeccionRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row that was made with NewSeccionRow and then filled in. Rows.Add rejects a
        ''' row already in this or another table with an ArgumentException. The key rules on
        ''' codSeccion are checked at this point, not when the fields were set.
        ''' </summary>
        Public Overloads Sub AddSeccionRow(ByVal row As SeccionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills every column in one call and adds the row. Because the Integer and Boolean
        ''' arguments are value types, this overload always writes a value to those columns. Use
        ''' NewSeccionRow and the SetXNull methods when a column must stay DBNull.
        ''' </summary>
        Public Overloads Function AddSeccionRow(ByVal codSeccion As Integer, ByVal NombreSeccion As String, ByVal Tipo As Integer, ByVal TablaBase As String, ByVal SeccionParent As Integer, ByVal SeccionCabecera As Integer, ByVal SeccionPie As Integer, ByVal SeccionCamposAsociados As Integer, ByVal Altura As Integer, ByVal AlturaMM As Integer, ByVal CodTraduc As Integer, ByVal Condicion1 As String, ByVal Condicion2 As String, ByVal Condicion3 As String, ByVal ImprimirSeccionVacia As Boolean) As SeccionRow
            ' NewRow returns a detached row of this table's typed class, with all columns DBNull
            ' until the assignments below.
            Dim row As SeccionRow = CType(Me.NewRow, SeccionRow)
            row("codSeccion") = codSeccion
            row("NombreSeccion") = NombreSeccion
            row("Tipo") = Tipo
            row("TablaBase") = TablaBase
            row("SeccionParent") = SeccionParent
            row("SeccionCabecera") = SeccionCabecera
            row("SeccionPie") = SeccionPie
            row("SeccionCamposAsociados") = SeccionCamposAsociados
            row("Altura") = Altura
            row("AlturaMM") = AlturaMM
            row("CodTraduc") = CodTraduc
            row("Condicion1") = Condicion1
            row("Condicion2") = Condicion2
            row("Condicion3") = Condicion3
            row("ImprimirSeccionVacia") = ImprimirSeccionVacia
            ' The row joins the table only here. If Add throws, for example on a duplicate
            ' codSeccion, the filled row stays detached and the table is unchanged.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Searches through the primary-key index, so it needs the key set in the constructor. With
        ''' rows whose codSeccion is 3 and 5, FindBycodSeccion(5) returns the second row, and
        ''' FindBycodSeccion(7) returns Nothing rather than throwing.
        ''' </summary>
        Public Function FindBycodSeccion(ByVal codSeccion As Integer) As SeccionRow
            Return CType(Me.Rows.Find(New Object() {codSeccion}), SeccionRow)
        End Function

        ''' <summary>
        ''' The returned row is detached: it is not in Rows, is not counted, and FindBycodSeccion
        ''' cannot see it until it is passed to AddSeccionRow.
        ''' </summary>
        Public Function NewSeccionRow() As SeccionRow
            Return CType(Me.NewRow, SeccionRow)
        End Function

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so later change tracking sees no
        ''' deletion for it. CamposAsociados rows that held its codSeccion stay in place, because
        ''' the relation has no constraints.
        ''' </summary>
        Public Sub RemoveSeccionRow(ByVal row As SeccionRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' DataTable.Clone and Copy call this, so copies of the table keep this typed class and its
        ''' typed rows.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeccionDataTable()
        End Function

        ''' <summary>
        ''' DataTable.NewRow routes every new row through here. That is what makes the CType casts
        ''' to SeccionRow throughout this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeccionRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays, such as the array
        ''' that Select returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeccionRow)
        End Function
    End Class

    Partial Public Class SeccionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so code in other assemblies cannot create rows directly; rows are made through
        ''' the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Each typed getter casts the stored object directly, so a DBNull value makes the cast
        ''' throw InvalidCastException. Callers must test the matching IsXNull method first. For
        ''' codSeccion, DBNull can occur only on a detached row, since the key forbids it once the
        ''' row is added.
        ''' </summary>
        Public Property codSeccion() As Integer
            Get
                Return CType(Me("codSeccion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("codSeccion") = value
            End Set
        End Property

        ''' <summary>
        ''' Needed before reading any property whose column may be empty. Every column of this table
        ''' except the key allows DBNull.
        ''' </summary>
        Public Function IscodSeccionNull() As Boolean
            Return Me.IsNull("codSeccion")
        End Function

        ''' <summary>
        ''' On a row already in the table this assignment is refused, because the primary key
        ''' forbids DBNull in codSeccion. It succeeds only on a detached row.
        ''' </summary>
        Public Sub SetcodSeccionNull()
            Me("codSeccion") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' String columns follow the same rule as the Integer ones: a DBNull value makes the getter
        ''' throw instead of returning Nothing or an empty string.
        ''' </summary>
        Public Property NombreSeccion() As String
            Get
                Return CType(Me("NombreSeccion"), String)
            End Get
            Set(ByVal value As String)
                Me("NombreSeccion") = value
            End Set
        End Property

        Public Function IsNombreSeccionNull() As Boolean
            Return Me.IsNull("NombreSeccion")
        End Function

        Public Sub SetNombreSeccionNull()
            Me("NombreSeccion") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The schema enforces no list of allowed values for Tipo, so the setter accepts any
        ''' Integer.
        ''' </summary>
        Public Property Tipo() As Integer
            Get
                Return CType(Me("Tipo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Tipo") = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull("Tipo")
        End Function

        Public Sub SetTipoNull()
            Me("Tipo") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The table name held here is only a String value. Nothing in this DataSet checks it
        ''' against an existing table.
        ''' </summary>
        Public Property TablaBase() As String
            Get
                Return CType(Me("TablaBase"), String)
            End Get
            Set(ByVal value As String)
                Me("TablaBase") = value
            End Set
        End Property

        Public Function IsTablaBaseNull() As Boolean
            Return Me.IsNull("TablaBase")
        End Function

        Public Sub SetTablaBaseNull()
            Me("TablaBase") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The setter accepts any Integer, including one that matches no codSeccion in the table.
        ''' Reading the parent section therefore needs a FindBycodSeccion call and a check for
        ''' Nothing.
        ''' </summary>
        Public Property SeccionParent() As Integer
            Get
                Return CType(Me("SeccionParent"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SeccionParent") = value
            End Set
        End Property

        Public Function IsSeccionParentNull() As Boolean
            Return Me.IsNull("SeccionParent")
        End Function

        Public Sub SetSeccionParentNull()
            Me("SeccionParent") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like SeccionParent, it is only a number. No relation makes the header section a child or
        ''' parent row of this one.
        ''' </summary>
        Public Property SeccionCabecera() As Integer
            Get
                Return CType(Me("SeccionCabecera"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SeccionCabecera") = value
            End Set
        End Property

        Public Function IsSeccionCabeceraNull() As Boolean
            Return Me.IsNull("SeccionCabecera")
        End Function

        Public Sub SetSeccionCabeceraNull()
            Me("SeccionCabecera") = Global.System.Convert.DBNull
        End Sub

        Public Property SeccionPie() As Integer
            Get
                Return CType(Me("SeccionPie"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SeccionPie") = value
            End Set
        End Property

        Public Function IsSeccionPieNull() As Boolean
            Return Me.IsNull("SeccionPie")
        End Function

        Public Sub SetSeccionPieNull()
            Me("SeccionPie") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Holds a section number in an Integer column of this table. Only the Seccion column of
        ''' CamposAsociados takes part in the declared relation.
        ''' </summary>
        Public Property SeccionCamposAsociados() As Integer
            Get
                Return CType(Me("SeccionCamposAsociados"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SeccionCamposAsociados") = value
            End Set
        End Property

        Public Function IsSeccionCamposAsociadosNull() As Boolean
            Return Me.IsNull("SeccionCamposAsociados")
        End Function

        Public Sub SetSeccionCamposAsociadosNull()
            Me("SeccionCamposAsociados") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Altura and AlturaMM are independent Integer columns. Nothing in this class derives one
        ''' from the other or keeps them consistent.
        ''' </summary>
        Public Property Altura() As Integer
            Get
                Return CType(Me("Altura"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Altura") = value
            End Set
        End Property

        Public Function IsAlturaNull() As Boolean
            Return Me.IsNull("Altura")
        End Function

        Public Sub SetAlturaNull()
            Me("Altura") = Global.System.Convert.DBNull
        End Sub

        Public Property AlturaMM() As Integer
            Get
                Return CType(Me("AlturaMM"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AlturaMM") = value
            End Set
        End Property

        Public Function IsAlturaMMNull() As Boolean
            Return Me.IsNull("AlturaMM")
        End Function

        Public Sub SetAlturaMMNull()
            Me("AlturaMM") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CodTraduc also exists in CamposAsociados. The two columns are separate and are not
        ''' linked by any relation.
        ''' </summary>
        Public Property CodTraduc() As Integer
            Get
                Return CType(Me("CodTraduc"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CodTraduc") = value
            End Set
        End Property

        Public Function IsCodTraducNull() As Boolean
            Return Me.IsNull("CodTraduc")
        End Function

        Public Sub SetCodTraducNull()
            Me("CodTraduc") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' In this table the three Condicion columns hold Strings, while CamposAsociados declares
        ''' columns of the same names as Integer. A value cannot be copied between the tables
        ''' without a conversion.
        ''' </summary>
        Public Property Condicion1() As String
            Get
                Return CType(Me("Condicion1"), String)
            End Get
            Set(ByVal value As String)
                Me("Condicion1") = value
            End Set
        End Property

        Public Function IsCondicion1Null() As Boolean
            Return Me.IsNull("Condicion1")
        End Function

        Public Sub SetCondicion1Null()
            Me("Condicion1") = Global.System.Convert.DBNull
        End Sub

        Public Property Condicion2() As String
            Get
                Return CType(Me("Condicion2"), String)
            End Get
            Set(ByVal value As String)
                Me("Condicion2") = value
            End Set
        End Property

        Public Function IsCondicion2Null() As Boolean
            Return Me.IsNull("Condicion2")
        End Function

        Public Sub SetCondicion2Null()
            Me("Condicion2") = Global.System.Convert.DBNull
        End Sub

        Public Property Condicion3() As String
            Get
                Return CType(Me("Condicion3"), String)
            End Get
            Set(ByVal value As String)
                Me("Condicion3") = value
            End Set
        End Property

        Public Function IsCondicion3Null() As Boolean
            Return Me.IsNull("Condicion3")
        End Function

        Public Sub SetCondicion3Null()
            Me("Condicion3") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Boolean getter also throws on DBNull; an empty ImprimirSeccionVacia is not read as
        ''' False.
        ''' </summary>
        Public Property ImprimirSeccionVacia() As Boolean
            Get
                Return CType(Me("ImprimirSeccionVacia"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ImprimirSeccionVacia") = value
            End Set
        End Property

        Public Function IsImprimirSeccionVaciaNull() As Boolean
            Return Me.IsNull("ImprimirSeccionVacia")
        End Function

        ''' <summary>
        ''' Afterwards IsImprimirSeccionVaciaNull returns True, and the property getter throws until
        ''' a Boolean is assigned again.
        ''' </summary>
        Public Sub SetImprimirSeccionVaciaNull()
            Me("ImprimirSeccionVacia") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class CamposAsociadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CamposAsociadosRow)

        ''' <summary>
        ''' Unlike the other two tables, this one gets no primary key. Rows may repeat in every
        ''' column, including KeyCampo, and there is no Find method. Rows are located by iterating,
        ''' by Select, or through the relation from a SeccionRow.
        ''' </summary>
        Public Sub New()
            Me.TableName = "CamposAsociados"
            Me.Columns.Add("KeyCampo", GetType(String))
            ' This is the child side of the Seccion_CamposAsociados relation. Its Integer type
            ' matches codSeccion, which a DataRelation requires of the paired columns.
            Me.Columns.Add("Seccion", GetType(Integer))
            Me.Columns.Add("NombreCampoAsociado", GetType(String))
            Me.Columns.Add("KeyTabla", GetType(String))
            Me.Columns.Add("StrFormato", GetType(String))
            ' Seven Boolean flag columns follow, each nullable on its own, so a row may have any
            ' mix of them True, False or DBNull.
            Me.Columns.Add("Hosteleria", GetType(Boolean))
            Me.Columns.Add("Discoteca", GetType(Boolean))
            Me.Columns.Add("Peluqueria", GetType(Boolean))
            Me.Columns.Add("Panaderia", GetType(Boolean))
            Me.Columns.Add("Comercio", GetType(Boolean))
            Me.Columns.Add("TallaYColor", GetType(Boolean))
            Me.Columns.Add("Lite", GetType(Boolean))
            ' Condicion1 to Condicion3 alternate with Resultado1 to Resultado3 in the column
            ' order. Their pairing is by name only; the schema ties no column to another.
            Me.Columns.Add("Condicion1", GetType(Integer))
            Me.Columns.Add("Resultado1", GetType(String))
            Me.Columns.Add("Condicion2", GetType(Integer))
            Me.Columns.Add("Resultado2", GetType(String))
            Me.Columns.Add("Condicion3", GetType(Integer))
            Me.Columns.Add("Resultado3", GetType(String))
            Me.Columns.Add("SoloCodigoBarras", GetType(Boolean))
            Me.Columns.Add("TipoMultiline", GetType(Integer))
            ' CodTraducResultado1 is a separate column from CodTraduc; setting one does not touch
            ' the other.
            Me.Columns.Add("CodTraduc", GetType(Integer))
            Me.Columns.Add("CadenaFormato", GetType(String))
            Me.Columns.Add("CodTraducResultado1", GetType(Integer))
        End Sub

        Public ReadOnly Property KeyCampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("KeyCampo")
            End Get
        End Property

        Public ReadOnly Property SeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Seccion")
            End Get
        End Property

        Public ReadOnly Property NombreCampoAsociadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NombreCampoAsociado")
            End Get
        End Property

        Public ReadOnly Property KeyTablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("KeyTabla")
            End Get
        End Property

        Public ReadOnly Property StrFormatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("StrFormato")
            End Get
        End Property

        Public ReadOnly Property HosteleriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Hosteleria")
            End Get
        End Property

        Public ReadOnly Property DiscotecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Discoteca")
            End Get
        End Property

        Public ReadOnly Property PeluqueriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Peluqueria")
            End Get
        End Property

        Public ReadOnly Property PanaderiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Panaderia")
            End Get
        End Property

        Public ReadOnly Property ComercioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Comercio")
            End Get
        End Property

        Public ReadOnly Property TallaYColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TallaYColor")
            End Get
        End Property

        Public ReadOnly Property LiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Lite")
            End Get
        End Property

        Public ReadOnly Property Condicion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Condicion1")
            End Get
        End Property

        Public ReadOnly Property Resultado1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Resultado1")
            End Get
        End Property

        Public ReadOnly Property Condicion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Condicion2")
            End Get
        End Property

        Public ReadOnly Property Resultado2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Resultado2")
            End Get
        End Property

        Public ReadOnly Property Condicion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Condicion3")
            End Get
        End Property

        Public ReadOnly Property Resultado3Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Resultado3")
            End Get
        End Property

        Public ReadOnly Property SoloCodigoBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SoloCodigoBarras")
            End Get
        End Property

        Public ReadOnly Property TipoMultilineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TipoMultiline")
            End Get
        End Property

        Public ReadOnly Property CodTraducColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CodTraduc")
            End Get
        End Property

        Public ReadOnly Property CadenaFormatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CadenaFormato")
            End Get
        End Property

        Public ReadOnly Property CodTraducResultado1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CodTraducResultado1")
            End Get
        End Property

        ''' <summary>
        ''' Gives positional access in current row order. An out-of-range index throws
        ''' IndexOutOfRangeException, and the cast relies on NewRowFromBuilder below.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As CamposAsociadosRow
            Get
                Return CType(Me.Rows(index), CamposAsociadosRow)
            End Get
        End Property

        ''' <summary>
        ''' With no key on this table, Rows.Add refuses a row only if it is already attached to a
        ''' table.
        ''' </summary>
        Public Overloads Sub AddCamposAsociadosRow(ByVal row As CamposAsociadosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The parent is passed as a SeccionRow instead of a section number. Only that row's
        ''' codSeccion value is copied into Seccion, so the child does not follow later edits to the
        ''' parent's key.
        ''' </summary>
        Public Overloads Function AddCamposAsociadosRow(ByVal KeyCampo As String, ByVal parentRowBySeccion_CamposAsociados As SeccionRow, ByVal NombreCampoAsociado As String, ByVal KeyTabla As String, ByVal StrFormato As String, ByVal Hosteleria As Boolean, ByVal Discoteca As Boolean, ByVal Peluqueria As Boolean, ByVal Panaderia As Boolean, ByVal Comercio As Boolean, ByVal TallaYColor As Boolean, ByVal Lite As Boolean, ByVal Condicion1 As Integer, ByVal Resultado1 As String, ByVal Condicion2 As Integer, ByVal Resultado2 As String, ByVal Condicion3 As Integer, ByVal Resultado3 As String, ByVal SoloCodigoBarras As Boolean, ByVal TipoMultiline As Integer, ByVal CodTraduc As Integer, ByVal CadenaFormato As String, ByVal CodTraducResultado1 As Integer) As CamposAsociadosRow
            Dim row As CamposAsociadosRow = CType(Me.NewRow, CamposAsociadosRow)
            row("KeyCampo") = KeyCampo
            ' With Nothing as the parent, Seccion stays DBNull and the new row belongs to no
            ' section. If the parent is a detached row whose codSeccion is still DBNull, the child
            ' gets DBNull too.
            If parentRowBySeccion_CamposAsociados IsNot Nothing Then row("Seccion") = parentRowBySeccion_CamposAsociados("codSeccion")
            row("NombreCampoAsociado") = NombreCampoAsociado
            row("KeyTabla") = KeyTabla
            row("StrFormato") = StrFormato
            row("Hosteleria") = Hosteleria
            row("Discoteca") = Discoteca
            row("Peluqueria") = Peluqueria
            row("Panaderia") = Panaderia
            row("Comercio") = Comercio
            row("TallaYColor") = TallaYColor
            row("Lite") = Lite
            row("Condicion1") = Condicion1
            row("Resultado1") = Resultado1
            row("Condicion2") = Condicion2
            row("Resultado2") = Resultado2
            row("Condicion3") = Condicion3
            row("Resultado3") = Resultado3
            row("SoloCodigoBarras") = SoloCodigoBarras
            row("TipoMultiline") = TipoMultiline
            row("CodTraduc") = CodTraduc
            row("CadenaFormato") = CadenaFormato
            row("CodTraducResultado1") = CodTraducResultado1
            ' Nothing checks that the section number exists in the Seccion table, because the
            ' relation was built without constraints.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Like NewSeccionRow, this returns a detached row with every column DBNull until it is
        ''' filled and passed to AddCamposAsociadosRow.
        ''' </summary>
        Public Function NewCamposAsociadosRow() As CamposAsociadosRow
            Return CType(Me.NewRow, CamposAsociadosRow)
        End Function

        ''' <summary>
        ''' Removes the row outright; the parent section is unaffected. With no key, callers usually
        ''' obtain the row by scanning or from GetChildRows on the parent SeccionRow.
        ''' </summary>
        Public Sub RemoveCamposAsociadosRow(ByVal row As CamposAsociadosRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Used by DataTable.Clone and Copy to keep the typed class in copies of this table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CamposAsociadosDataTable()
        End Function

        ''' <summary>
        ''' Every NewRow on this table passes through here, so all its rows are CamposAsociadosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CamposAsociadosRow(builder)
        End Function

        ''' <summary>
        ''' Gives the element type for typed row arrays built by DataTable.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CamposAsociadosRow)
        End Function
    End Class

    Partial Public Class CamposAsociadosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows come from the table's NewRowFromBuilder rather than from code in other
        ''' assemblies.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Reading KeyCampo on a row where it is DBNull throws InvalidCastException; test
        ''' IsKeyCampoNull first.
        ''' </summary>
        Public Property KeyCampo() As String
            Get
                Return CType(Me("KeyCampo"), String)
            End Get
            Set(ByVal value As String)
                Me("KeyCampo") = value
            End Set
        End Property

        Public Function IsKeyCampoNull() As Boolean
            Return Me.IsNull("KeyCampo")
        End Function

        Public Sub SetKeyCampoNull()
            Me("KeyCampo") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Holds the parent codSeccion. A row added with no parent has DBNull here, so reading it
        ''' throws unless IsSeccionNull is checked first.
        ''' </summary>
        Public Property Seccion() As Integer
            Get
                Return CType(Me("Seccion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Seccion") = value
            End Set
        End Property

        Public Function IsSeccionNull() As Boolean
            Return Me.IsNull("Seccion")
        End Function

        ''' <summary>
        ''' After this, GetParentRow through Seccion_CamposAsociados returns Nothing for the row,
        ''' and it appears in no section's GetChildRows.
        ''' </summary>
        Public Sub SetSeccionNull()
            Me("Seccion") = Global.System.Convert.DBNull
        End Sub

        Public Property NombreCampoAsociado() As String
            Get
                Return CType(Me("NombreCampoAsociado"), String)
            End Get
            Set(ByVal value As String)
                Me("NombreCampoAsociado") = value
            End Set
        End Property

        Public Function IsNombreCampoAsociadoNull() As Boolean
            Return Me.IsNull("NombreCampoAsociado")
        End Function

        Public Sub SetNombreCampoAsociadoNull()
            Me("NombreCampoAsociado") = Global.System.Convert.DBNull
        End Sub

        Public Property KeyTabla() As String
            Get
                Return CType(Me("KeyTabla"), String)
            End Get
            Set(ByVal value As String)
                Me("KeyTabla") = value
            End Set
        End Property

        Public Function IsKeyTablaNull() As Boolean
            Return Me.IsNull("KeyTabla")
        End Function

        Public Sub SetKeyTablaNull()
            Me("KeyTabla") = Global.System.Convert.DBNull
        End Sub

        Public Property StrFormato() As String
            Get
                Return CType(Me("StrFormato"), String)
            End Get
            Set(ByVal value As String)
                Me("StrFormato") = value
            End Set
        End Property

        Public Function IsStrFormatoNull() As Boolean
            Return Me.IsNull("StrFormato")
        End Function

        Public Sub SetStrFormatoNull()
            Me("StrFormato") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each flag getter throws on DBNull, so an unset flag is not the same as False.
        ''' </summary>
        Public Property Hosteleria() As Boolean
            Get
                Return CType(Me("Hosteleria"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Hosteleria") = value
            End Set
        End Property

        Public Function IsHosteleriaNull() As Boolean
            Return Me.IsNull("Hosteleria")
        End Function

        Public Sub SetHosteleriaNull()
            Me("Hosteleria") = Global.System.Convert.DBNull
        End Sub

        Public Property Discoteca() As Boolean
            Get
                Return CType(Me("Discoteca"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Discoteca") = value
            End Set
        End Property

        Public Function IsDiscotecaNull() As Boolean
            Return Me.IsNull("Discoteca")
        End Function

        Public Sub SetDiscotecaNull()
            Me("Discoteca") = Global.System.Convert.DBNull
        End Sub

        Public Property Peluqueria() As Boolean
            Get
                Return CType(Me("Peluqueria"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Peluqueria") = value
            End Set
        End Property

        Public Function IsPeluqueriaNull() As Boolean
            Return Me.IsNull("Peluqueria")
        End Function

        Public Sub SetPeluqueriaNull()
            Me("Peluqueria") = Global.System.Convert.DBNull
        End Sub

        Public Property Panaderia() As Boolean
            Get
                Return CType(Me("Panaderia"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Panaderia") = value
            End Set
        End Property

        Public Function IsPanaderiaNull() As Boolean
            Return Me.IsNull("Panaderia")
        End Function

        Public Sub SetPanaderiaNull()
            Me("Panaderia") = Global.System.Convert.DBNull
        End Sub

        Public Property Comercio() As Boolean
            Get
                Return CType(Me("Comercio"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Comercio") = value
            End Set
        End Property

        Public Function IsComercioNull() As Boolean
            Return Me.IsNull("Comercio")
        End Function

        Public Sub SetComercioNull()
            Me("Comercio") = Global.System.Convert.DBNull
        End Sub

        Public Property TallaYColor() As Boolean
            Get
                Return CType(Me("TallaYColor"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TallaYColor") = value
            End Set
        End Property

        Public Function IsTallaYColorNull() As Boolean
            Return Me.IsNull("TallaYColor")
        End Function

        Public Sub SetTallaYColorNull()
            Me("TallaYColor") = Global.System.Convert.DBNull
        End Sub

        Public Property Lite() As Boolean
            Get
                Return CType(Me("Lite"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Lite") = value
            End Set
        End Property

        Public Function IsLiteNull() As Boolean
            Return Me.IsNull("Lite")
        End Function

        Public Sub SetLiteNull()
            Me("Lite") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Integer here, unlike the String Condicion1 of Seccion; the setter accepts any Integer
        ''' value.
        ''' </summary>
        Public Property Condicion1() As Integer
            Get
                Return CType(Me("Condicion1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Condicion1") = value
            End Set
        End Property

        Public Function IsCondicion1Null() As Boolean
            Return Me.IsNull("Condicion1")
        End Function

        Public Sub SetCondicion1Null()
            Me("Condicion1") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The paired Resultado columns are Strings and may be DBNull independently of their
        ''' Condicion values.
        ''' </summary>
        Public Property Resultado1() As String
            Get
                Return CType(Me("Resultado1"), String)
            End Get
            Set(ByVal value As String)
                Me("Resultado1") = value
            End Set
        End Property

        Public Function IsResultado1Null() As Boolean
            Return Me.IsNull("Resultado1")
        End Function

        Public Sub SetResultado1Null()
            Me("Resultado1") = Global.System.Convert.DBNull
        End Sub

        Public Property Condicion2() As Integer
            Get
                Return CType(Me("Condicion2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Condicion2") = value
            End Set
        End Property

        Public Function IsCondicion2Null() As Boolean
            Return Me.IsNull("Condicion2")
        End Function

        Public Sub SetCondicion2Null()
            Me("Condicion2") = Global.System.Convert.DBNull
        End Sub

        Public Property Resultado2() As String
            Get
                Return CType(Me("Resultado2"), String)
            End Get
            Set(ByVal value As String)
                Me("Resultado2") = value
            End Set
        End Property

        Public Function IsResultado2Null() As Boolean
            Return Me.IsNull("Resultado2")
        End Function

        Public Sub SetResultado2Null()
            Me("Resultado2") = Global.System.Convert.DBNull
        End Sub

        Public Property Condicion3() As Integer
            Get
                Return CType(Me("Condicion3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Condicion3") = value
            End Set
        End Property

        Public Function IsCondicion3Null() As Boolean
            Return Me.IsNull("Condicion3")
        End Function

        Public Sub SetCondicion3Null()
            Me("Condicion3") = Global.System.Convert.DBNull
        End Sub

        Public Property Resultado3() As String
            Get
                Return CType(Me("Resultado3"), String)
            End Get
            Set(ByVal value As String)
                Me("Resultado3") = value
            End Set
        End Property

        Public Function IsResultado3Null() As Boolean
            Return Me.IsNull("Resultado3")
        End Function

        Public Sub SetResultado3Null()
            Me("Resultado3") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Boolean column with the same DBNull rule as the flags above.
        ''' </summary>
        Public Property SoloCodigoBarras() As Boolean
            Get
                Return CType(Me("SoloCodigoBarras"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SoloCodigoBarras") = value
            End Set
        End Property

        Public Function IsSoloCodigoBarrasNull() As Boolean
            Return Me.IsNull("SoloCodigoBarras")
        End Function

        Public Sub SetSoloCodigoBarrasNull()
            Me("SoloCodigoBarras") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Any Integer is accepted; no set of allowed TipoMultiline values is enforced here.
        ''' </summary>
        Public Property TipoMultiline() As Integer
            Get
                Return CType(Me("TipoMultiline"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TipoMultiline") = value
            End Set
        End Property

        Public Function IsTipoMultilineNull() As Boolean
            Return Me.IsNull("TipoMultiline")
        End Function

        Public Sub SetTipoMultilineNull()
            Me("TipoMultiline") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Independent of the CodTraduc column in Seccion, even though the name and type match.
        ''' </summary>
        Public Property CodTraduc() As Integer
            Get
                Return CType(Me("CodTraduc"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CodTraduc") = value
            End Set
        End Property

        Public Function IsCodTraducNull() As Boolean
            Return Me.IsNull("CodTraduc")
        End Function

        Public Sub SetCodTraducNull()
            Me("CodTraduc") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CadenaFormato and StrFormato are two separate String columns. Writing one leaves the
        ''' other as it was.
        ''' </summary>
        Public Property CadenaFormato() As String
            Get
                Return CType(Me("CadenaFormato"), String)
            End Get
            Set(ByVal value As String)
                Me("CadenaFormato") = value
            End Set
        End Property

        Public Function IsCadenaFormatoNull() As Boolean
            Return Me.IsNull("CadenaFormato")
        End Function

        Public Sub SetCadenaFormatoNull()
            Me("CadenaFormato") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A DBNull value here throws on read, like every other typed getter in this class.
        ''' </summary>
        Public Property CodTraducResultado1() As Integer
            Get
                Return CType(Me("CodTraducResultado1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CodTraducResultado1") = value
            End Set
        End Property

        Public Function IsCodTraducResultado1Null() As Boolean
            Return Me.IsNull("CodTraducResultado1")
        End Function

        Public Sub SetCodTraducResultado1Null()
            Me("CodTraducResultado1") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class NivelesImpresionDataTable
        Inherits Global.System.Data.TypedTableBase(Of NivelesImpresionRow)

        ''' <summary>
        ''' A two-column table keyed on CodNivel, with no relation to the other two tables.
        ''' </summary>
        Public Sub New()
            Me.TableName = "NivelesImpresion"
            ' CodNivel is Short, so level codes are limited to -32768 through 32767. The add and
            ' find methods also take a Short.
            Me.Columns.Add("CodNivel", GetType(Short))
            Me.Columns.Add("Descripcion", GetType(String))
            ' The key makes CodNivel unique and non-nullable, and FindByCodNivel depends on it.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CodNivel")}
        End Sub

        Public ReadOnly Property CodNivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CodNivel")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        ''' <summary>
        ''' Positional, not by level code; use FindByCodNivel to look up by key.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As NivelesImpresionRow
            Get
                Return CType(Me.Rows(index), NivelesImpresionRow)
            End Get
        End Property

        ''' <summary>
        ''' The key is checked here: a row with a CodNivel already present, or with CodNivel still
        ''' DBNull, is refused.
        ''' </summary>
        Public Overloads Sub AddNivelesImpresionRow(ByVal row As NivelesImpresionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adding level 1 twice makes Rows.Add throw a ConstraintException, and the table keeps
        ''' only the first row.
        ''' </summary>
        Public Overloads Function AddNivelesImpresionRow(ByVal CodNivel As Short, ByVal Descripcion As String) As NivelesImpresionRow
            Dim row As NivelesImpresionRow = CType(Me.NewRow, NivelesImpresionRow)
            row("CodNivel") = CodNivel
            row("Descripcion") = Descripcion
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' With levels 1 and 2 added, FindByCodNivel(2) returns the second row and
        ''' FindByCodNivel(3) returns Nothing.
        ''' </summary>
        Public Function FindByCodNivel(ByVal CodNivel As Short) As NivelesImpresionRow
            Return CType(Me.Rows.Find(New Object() {CodNivel}), NivelesImpresionRow)
        End Function

        ''' <summary>
        ''' The returned row stays detached until AddNivelesImpresionRow attaches it.
        ''' </summary>
        Public Function NewNivelesImpresionRow() As NivelesImpresionRow
            Return CType(Me.NewRow, NivelesImpresionRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so its CodNivel becomes free
        ''' for a new row.
        ''' </summary>
        Public Sub RemoveNivelesImpresionRow(ByVal row As NivelesImpresionRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Lets DataTable.Clone and Copy produce this typed table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NivelesImpresionDataTable()
        End Function

        ''' <summary>
        ''' Makes every NewRow on this table return a NivelesImpresionRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NivelesImpresionRow(builder)
        End Function

        ''' <summary>
        ''' Supplies the typed element type for row arrays built by DataTable.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NivelesImpresionRow)
        End Function
    End Class

    Partial Public Class NivelesImpresionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows come only from NewRowFromBuilder for code in other assemblies.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' On an attached row, setting a CodNivel that another row already uses throws a
        ''' ConstraintException.
        ''' </summary>
        Public Property CodNivel() As Short
            Get
                Return CType(Me("CodNivel"), Short)
            End Get
            Set(ByVal value As Short)
                Me("CodNivel") = value
            End Set
        End Property

        Public Function IsCodNivelNull() As Boolean
            Return Me.IsNull("CodNivel")
        End Function

        ''' <summary>
        ''' Refused on a row already in the table, because the key column does not allow DBNull.
        ''' </summary>
        Public Sub SetCodNivelNull()
            Me("CodNivel") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion may be DBNull; reading it then throws, so test IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me("Descripcion"), String)
            End Get
            Set(ByVal value As String)
                Me("Descripcion") = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull("Descripcion")
        End Function

        ''' <summary>
        ''' Leaves the row with only its key set.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
