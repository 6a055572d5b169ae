''' <summary>
''' Typed DataSet DsDisenyoCondiciones, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsDisenyoCondiciones
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        ' The name given to the set is independent of the table names, which each table sets in
        ' its own constructor.
        Me.DataSetName = "DsDisenyoCondiciones"
        ' All three tables must be in Tables before the relation is created, because the relation
        ' looks up both of its columns through the tables' names.
        Me.Tables.Add(New CodDescDataTable())
        Me.Tables.Add(New OperacionDataTable())
        Me.Tables.Add(New CondicionesDataTable())
        ' The final False creates the relation without a foreign key constraint. A Condiciones row
        ' may hold a LineaOperacion with no matching Operacion row, and removing or renumbering an
        ' Operacion row is not carried over to its conditions. The name "Operacion_Condiciones" is
        ' the key that GetCondicionesRows and CondicionesRow.OperacionRow use to find this
        ' relation.
        Me.Relations.Add("Operacion_Condiciones", Me.Tables("Operacion").Columns("Linea"), Me.Tables("Condiciones").Columns("LineaOperacion"), False)
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone builds an instance of this class with copies of all three tables and the
        ' relation, but no rows. This cast therefore succeeds.
        Dim cln As DsDisenyoCondiciones = CType(MyBase.Clone, DsDisenyoCondiciones)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property CodDesc() As CodDescDataTable
        Get
            ' All three table properties resolve by name on each call, so each depends on the
            ' TableName set in the matching table constructor.
            Return CType(Me.Tables("CodDesc"), CodDescDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Operacion() As OperacionDataTable
        Get
            Return CType(Me.Tables("Operacion"), OperacionDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Condiciones() As CondicionesDataTable
        Get
            Return CType(Me.Tables("Condiciones"), CondicionesDataTable)
        End Get
    End Property

    Partial Public Class CodDescDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodDescRow)

        ''' <summary>
        ''' A code and description table keyed by Codigo. It has no link to the other two tables.
        ''' </summary>
        Public Sub New()
            Me.TableName = "CodDesc"
            Me.Columns.Add("Codigo", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
            ' The key makes Codigo unique and not null, and it provides the index that
            ' FindByCodigo searches.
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As CodDescRow
            Get
                Return CType(Me.Rows(index), CodDescRow)
            End Get
        End Property

        Public Overloads Sub AddCodDescRow(ByVal row As CodDescRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' A Codigo already present makes Rows.Add throw a ConstraintException, and the new row is
        ''' not added.
        ''' </summary>
        Public Overloads Function AddCodDescRow(ByVal Codigo As Integer, ByVal Descripcion As String) As CodDescRow
            Dim row As CodDescRow = CType(Me.NewRow, CodDescRow)
            row("Codigo") = Codigo
            row("Descripcion") = Descripcion
            Me.Rows.Add(row)
            Return row
        End Function

        Public Function NewCodDescRow() As CodDescRow
            Return CType(Me.NewRow, CodDescRow)
        End Function

        Public Function FindByCodigo(ByVal Codigo As Integer) As CodDescRow
            ' Find searches by the primary key and returns Nothing when no row has that Codigo.
            ' Callers must test the result before reading its properties.
            Return CType(Me.Rows.Find(New Object() {Codigo}), CodDescRow)
        End Function

        Public Sub RemoveCodDescRow(ByVal row As CodDescRow)
            ' The row is taken out of the collection, not marked Deleted.
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodDescDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return CodDescRow, so the casts in AddCodDescRow and NewCodDescRow
            ' hold.
            Return New CodDescRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodDescRow)
        End Function
    End Class

    Partial Public Class CodDescRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Codigo() As Integer
            Get
                ' Throws InvalidCastException when Codigo is DBNull, as every typed getter in
                ' these row classes does.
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
            ' Codigo is the key of CodDesc and does not allow nulls, so the table rejects this
            ' assignment.
            Me("Codigo") = Global.System.Convert.DBNull
        End Sub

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

        Public Sub SetDescripcionNull()
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class OperacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of OperacionRow)

        ''' <summary>
        ''' Each Operacion row is identified by Linea, not Codigo, and Linea is the parent side of
        ''' the Operacion_Condiciones relation.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Operacion"
            Me.Columns.Add("Codigo", GetType(Integer))
            Me.Columns.Add("Linea", GetType(Integer))
            ' With the default seed of 0 and step of 1, rows get Linea values 0, 1, 2 and so on as
            ' NewRow creates them. The counter belongs to this table instance and does not reuse
            ' values freed by removed rows.
            Me.Columns("Linea").AutoIncrement = True
            Me.Columns.Add("TextoValor", GetType(String))
            Me.Columns.Add("KeyTabla", GetType(String))
            Me.Columns.Add("KeyCampo", GetType(String))
            Me.Columns.Add("StrFormato", GetType(String))
            Me.Columns.Add("AlineacionTexto", GetType(Integer))
            Me.Columns.Add("Estilo", GetType(Integer))
            Me.Columns.Add("ColorFondo", GetType(Integer))
            Me.Columns.Add("ColorLetra", GetType(Integer))
            ' Keying on Linea lets several operations share the same Codigo while each keeps a
            ' unique Linea for its conditions to point at.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Linea")}
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Codigo")
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Linea")
            End Get
        End Property

        Public ReadOnly Property TextoValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TextoValor")
            End Get
        End Property

        Public ReadOnly Property KeyTablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("KeyTabla")
            End Get
        End Property

        Public ReadOnly Property KeyCampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("KeyCampo")
            End Get
        End Property

        Public ReadOnly Property StrFormatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("StrFormato")
            End Get
        End Property

        Public ReadOnly Property AlineacionTextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("AlineacionTexto")
            End Get
        End Property

        Public ReadOnly Property EstiloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Estilo")
            End Get
        End Property

        Public ReadOnly Property ColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ColorFondo")
            End Get
        End Property

        Public ReadOnly Property ColorLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ColorLetra")
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OperacionRow
            Get
                Return CType(Me.Rows(index), OperacionRow)
            End Get
        End Property

        Public Overloads Sub AddOperacionRow(ByVal row As OperacionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' There is no Linea parameter because NewRow has already assigned the next autoincrement
        ''' value. The returned row carries that Linea, ready to be passed as the parent in
        ''' AddCondicionesRow. For example, after two earlier rows the third receives Linea 2.
        ''' </summary>
        Public Overloads Function AddOperacionRow(ByVal Codigo As Integer, ByVal TextoValor As String, ByVal KeyTabla As String, ByVal KeyCampo As String, ByVal StrFormato As String, ByVal AlineacionTexto As Integer, ByVal Estilo As Integer, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer) As OperacionRow
            Dim row As OperacionRow = CType(Me.NewRow, OperacionRow)
            row("Codigo") = Codigo
            row("TextoValor") = TextoValor
            row("KeyTabla") = KeyTabla
            row("KeyCampo") = KeyCampo
            row("StrFormato") = StrFormato
            row("AlineacionTexto") = AlineacionTexto
            row("Estilo") = Estilo
            row("ColorFondo") = ColorFondo
            row("ColorLetra") = ColorLetra
            Me.Rows.Add(row)
            Return row
        End Function

        Public Function NewOperacionRow() As OperacionRow
            ' Linea is assigned when the row is created, even if it is never added. A discarded
            ' row therefore leaves a gap in the Linea sequence.
            Return CType(Me.NewRow, OperacionRow)
        End Function

        Public Sub RemoveOperacionRow(ByVal row As OperacionRow)
            ' Because the relation has no constraint, removing an operation leaves its Condiciones
            ' rows in place. Their LineaOperacion then matches no Operacion row, and their
            ' OperacionRow property returns Nothing.
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OperacionDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return OperacionRow for the casts in AddOperacionRow and
            ' NewOperacionRow.
            Return New OperacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives the base table the element type for the arrays it builds for this table.
            Return GetType(OperacionRow)
        End Function
    End Class

    Partial Public Class OperacionRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Codigo() As Integer
            Get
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

        Public Property Linea() As Integer
            Get
                ' Linea is normally supplied by the autoincrement counter, so a row created
                ' through NewRow always has a value here.
                Return CType(Me("Linea"), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Giving Linea a value another row already holds breaks the primary key. Changing
                ' it does not update LineaOperacion in existing conditions, which then lose their
                ' parent.
                Me("Linea") = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull("Linea")
        End Function

        Public Sub SetLineaNull()
            Me("Linea") = Global.System.Convert.DBNull
        End Sub

        Public Property TextoValor() As String
            Get
                Return CType(Me("TextoValor"), String)
            End Get
            Set(ByVal value As String)
                Me("TextoValor") = value
            End Set
        End Property

        Public Function IsTextoValorNull() As Boolean
            Return Me.IsNull("TextoValor")
        End Function

        Public Sub SetTextoValorNull()
            Me("TextoValor") = Global.System.Convert.DBNull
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

        Public Property AlineacionTexto() As Integer
            Get
                ' Alignment, style and both colours are stored as plain Integers. This class
                ' neither converts nor checks them.
                Return CType(Me("AlineacionTexto"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AlineacionTexto") = value
            End Set
        End Property

        Public Function IsAlineacionTextoNull() As Boolean
            Return Me.IsNull("AlineacionTexto")
        End Function

        Public Sub SetAlineacionTextoNull()
            Me("AlineacionTexto") = Global.System.Convert.DBNull
        End Sub

        Public Property Estilo() As Integer
            Get
                Return CType(Me("Estilo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Estilo") = value
            End Set
        End Property

        Public Function IsEstiloNull() As Boolean
            Return Me.IsNull("Estilo")
        End Function

        Public Sub SetEstiloNull()
            Me("Estilo") = Global.System.Convert.DBNull
        End Sub

        Public Property ColorFondo() As Integer
            Get
                Return CType(Me("ColorFondo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ColorFondo") = value
            End Set
        End Property

        Public Function IsColorFondoNull() As Boolean
            Return Me.IsNull("ColorFondo")
        End Function

        Public Sub SetColorFondoNull()
            Me("ColorFondo") = Global.System.Convert.DBNull
        End Sub

        Public Property ColorLetra() As Integer
            Get
                Return CType(Me("ColorLetra"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ColorLetra") = value
            End Set
        End Property

        Public Function IsColorLetraNull() As Boolean
            Return Me.IsNull("ColorLetra")
        End Function

        Public Sub SetColorLetraNull()
            Me("ColorLetra") = Global.System.Convert.DBNull
        End Sub

        Public Function GetCondicionesRows() As CondicionesRow()
            ' GetChildRows follows the relation and collects the Condiciones rows whose
            ' LineaOperacion equals this row's Linea. It returns an empty array when there are
            ' none. The cast to CondicionesRow() works because CondicionesDataTable.GetRowType
            ' makes the base build an array of that element type.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Operacion_Condiciones")), CondicionesRow())
        End Function

    End Class

    Partial Public Class CondicionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CondicionesRow)

        ''' <summary>
        ''' Each condition belongs to one operation through LineaOperacion and has its own identity
        ''' in Linea.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Condiciones"
            ' This is the child column of the relation. No constraint backs it, so any Integer or
            ' DBNull is accepted here.
            Me.Columns.Add("LineaOperacion", GetType(Integer))
            Me.Columns.Add("Linea", GetType(Integer))
            ' This counter is separate from the one in Operacion. The first condition added gets
            ' Linea 0 whichever operation it belongs to.
            Me.Columns("Linea").AutoIncrement = True
            ' TipoCondicion is a Short, unlike the Integer columns. Values written to it must fit
            ' that type.
            Me.Columns.Add("TipoCondicion", GetType(Short))
            Me.Columns.Add("Operador1Texto", GetType(String))
            Me.Columns.Add("Operador1KeyTabla", GetType(String))
            Me.Columns.Add("Operador1KeyCampo", GetType(String))
            Me.Columns.Add("Operador1StrFormato", GetType(String))
            Me.Columns.Add("Operador2Texto", GetType(String))
            Me.Columns.Add("Operador2KeyTabla", GetType(String))
            Me.Columns.Add("Operador2KeyCampo", GetType(String))
            ' The key is this table's own Linea, so a condition keeps its identity even while
            ' LineaOperacion is null or points nowhere.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Linea")}
        End Sub

        Public ReadOnly Property LineaOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("LineaOperacion")
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Linea")
            End Get
        End Property

        Public ReadOnly Property TipoCondicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TipoCondicion")
            End Get
        End Property

        Public ReadOnly Property Operador1TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador1Texto")
            End Get
        End Property

        Public ReadOnly Property Operador1KeyTablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador1KeyTabla")
            End Get
        End Property

        Public ReadOnly Property Operador1KeyCampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador1KeyCampo")
            End Get
        End Property

        Public ReadOnly Property Operador1StrFormatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador1StrFormato")
            End Get
        End Property

        Public ReadOnly Property Operador2TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador2Texto")
            End Get
        End Property

        Public ReadOnly Property Operador2KeyTablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador2KeyTabla")
            End Get
        End Property

        Public ReadOnly Property Operador2KeyCampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Operador2KeyCampo")
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As CondicionesRow
            Get
                Return CType(Me.Rows(index), CondicionesRow)
            End Get
        End Property

        Public Overloads Sub AddCondicionesRow(ByVal row As CondicionesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Unlike the other Add overloads, this one takes the parent row instead of a raw
        ''' LineaOperacion value. It copies the parent's Linea into the new row.
        ''' </summary>
        Public Overloads Function AddCondicionesRow(ByVal parentOperacionRowByLineaOperacion As OperacionRow, ByVal TipoCondicion As Short, ByVal Operador1Texto As String, ByVal Operador1KeyTabla As String, ByVal Operador1KeyCampo As String, ByVal Operador1StrFormato As String, ByVal Operador2Texto As String, ByVal Operador2KeyTabla As String, ByVal Operador2KeyCampo As String) As CondicionesRow
            Dim row As CondicionesRow = CType(Me.NewRow, CondicionesRow)
            ' The parent's Linea is copied as a value at this moment. When the parent is Nothing,
            ' LineaOperacion stays DBNull and the condition has no operation.
            If parentOperacionRowByLineaOperacion IsNot Nothing Then row("LineaOperacion") = parentOperacionRowByLineaOperacion("Linea")
            row("TipoCondicion") = TipoCondicion
            row("Operador1Texto") = Operador1Texto
            row("Operador1KeyTabla") = Operador1KeyTabla
            row("Operador1KeyCampo") = Operador1KeyCampo
            row("Operador1StrFormato") = Operador1StrFormato
            row("Operador2Texto") = Operador2Texto
            row("Operador2KeyTabla") = Operador2KeyTabla
            row("Operador2KeyCampo") = Operador2KeyCampo
            ' Linea was already filled by the autoincrement counter in NewRow, so the key is
            ' satisfied without the caller supplying it.
            Me.Rows.Add(row)
            Return row
        End Function

        Public Function NewCondicionesRow() As CondicionesRow
            ' The returned row already has its Linea, but LineaOperacion stays DBNull until it is
            ' set directly or through the OperacionRow property.
            Return CType(Me.NewRow, CondicionesRow)
        End Function

        Public Sub RemoveCondicionesRow(ByVal row As CondicionesRow)
            ' The row leaves the collection without a Deleted mark. Its parent operation is
            ' unaffected.
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CondicionesDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CondicionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CondicionesRow)
        End Function
    End Class

    Partial Public Class CondicionesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property LineaOperacion() As Integer
            Get
                ' Conditions added without a parent hold DBNull here, and this getter throws for
                ' them. Test IsLineaOperacionNull first.
                Return CType(Me("LineaOperacion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LineaOperacion") = value
            End Set
        End Property

        Public Function IsLineaOperacionNull() As Boolean
            Return Me.IsNull("LineaOperacion")
        End Function

        Public Sub SetLineaOperacionNull()
            Me("LineaOperacion") = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Integer
            Get
                Return CType(Me("Linea"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Linea") = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull("Linea")
        End Function

        Public Sub SetLineaNull()
            Me("Linea") = Global.System.Convert.DBNull
        End Sub

        Public Property TipoCondicion() As Short
            Get
                ' The column stores a boxed Short, which this CType unboxes. DBNull throws, as in
                ' the other getters.
                Return CType(Me("TipoCondicion"), Short)
            End Get
            Set(ByVal value As Short)
                Me("TipoCondicion") = value
            End Set
        End Property

        Public Function IsTipoCondicionNull() As Boolean
            Return Me.IsNull("TipoCondicion")
        End Function

        Public Sub SetTipoCondicionNull()
            Me("TipoCondicion") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador1Texto() As String
            Get
                Return CType(Me("Operador1Texto"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador1Texto") = value
            End Set
        End Property

        Public Function IsOperador1TextoNull() As Boolean
            Return Me.IsNull("Operador1Texto")
        End Function

        Public Sub SetOperador1TextoNull()
            Me("Operador1Texto") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador1KeyTabla() As String
            Get
                Return CType(Me("Operador1KeyTabla"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador1KeyTabla") = value
            End Set
        End Property

        Public Function IsOperador1KeyTablaNull() As Boolean
            Return Me.IsNull("Operador1KeyTabla")
        End Function

        Public Sub SetOperador1KeyTablaNull()
            Me("Operador1KeyTabla") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador1KeyCampo() As String
            Get
                Return CType(Me("Operador1KeyCampo"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador1KeyCampo") = value
            End Set
        End Property

        Public Function IsOperador1KeyCampoNull() As Boolean
            Return Me.IsNull("Operador1KeyCampo")
        End Function

        Public Sub SetOperador1KeyCampoNull()
            Me("Operador1KeyCampo") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador1StrFormato() As String
            Get
                ' In this table only the first operand has a format column. The second operand has
                ' text, table key and field key only.
                Return CType(Me("Operador1StrFormato"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador1StrFormato") = value
            End Set
        End Property

        Public Function IsOperador1StrFormatoNull() As Boolean
            Return Me.IsNull("Operador1StrFormato")
        End Function

        Public Sub SetOperador1StrFormatoNull()
            Me("Operador1StrFormato") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador2Texto() As String
            Get
                Return CType(Me("Operador2Texto"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador2Texto") = value
            End Set
        End Property

        Public Function IsOperador2TextoNull() As Boolean
            Return Me.IsNull("Operador2Texto")
        End Function

        Public Sub SetOperador2TextoNull()
            Me("Operador2Texto") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador2KeyTabla() As String
            Get
                Return CType(Me("Operador2KeyTabla"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador2KeyTabla") = value
            End Set
        End Property

        Public Function IsOperador2KeyTablaNull() As Boolean
            Return Me.IsNull("Operador2KeyTabla")
        End Function

        Public Sub SetOperador2KeyTablaNull()
            Me("Operador2KeyTabla") = Global.System.Convert.DBNull
        End Sub

        Public Property Operador2KeyCampo() As String
            Get
                Return CType(Me("Operador2KeyCampo"), String)
            End Get
            Set(ByVal value As String)
                Me("Operador2KeyCampo") = value
            End Set
        End Property

        Public Function IsOperador2KeyCampoNull() As Boolean
            Return Me.IsNull("Operador2KeyCampo")
        End Function

        Public Sub SetOperador2KeyCampoNull()
            Me("Operador2KeyCampo") = Global.System.Convert.DBNull
        End Sub

        Public Property OperacionRow() As OperacionRow
            Get
                ' Returns the Operacion row whose Linea equals this row's LineaOperacion. The
                ' result is Nothing when LineaOperacion is DBNull or when no such row exists.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Operacion_Condiciones")), OperacionRow)
            End Get
            Set(ByVal value As OperacionRow)
                ' SetParentRow writes the parent's Linea into LineaOperacion. Passing Nothing sets
                ' LineaOperacion to DBNull. The parent must belong to the Operacion table of the
                ' same data set, or the call throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("Operacion_Condiciones"))
            End Set
        End Property

    End Class

End Class
