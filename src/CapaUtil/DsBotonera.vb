''' <summary>
''' Typed DataSet DsBotonera, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsBotonera
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Building the set also builds its only table with all twelve columns, ready for
    ''' AddBotoneraRow without loading a schema.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBotonera"
        ' The table is registered as Botonera, the exact name the Botonera property looks up. The
        ' two must stay equal.
        Me.Tables.Add(New BotoneraDataTable())
    End Sub

    ''' <summary>
    ''' The base Clone copies the table structure but no rows. The cast assumes the base returns an
    ''' instance of this derived class.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsBotonera = CType(MyBase.Clone, DsBotonera)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Botonera() As BotoneraDataTable
        Get
            ' This yields Nothing when no table named Botonera is in the set. The cast does not
            ' throw in that case.
            Return CType(Me.Tables("Botonera"), BotoneraDataTable)
        End Get
    End Property

    Partial Public Class BotoneraDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraRow)

        ''' <summary>
        ''' There is no primary key and no unique constraint on Pagina, Fila and Columna, and every
        ''' column allows DBNull. Two keys can share one grid cell, and FindByPaginaColumnaFila then
        ''' returns only one of them.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Botonera"
            Me.Columns.Add("Pagina", GetType(Integer))
            Me.Columns.Add("Fila", GetType(Integer))
            Me.Columns.Add("Columna", GetType(Integer))
            Me.Columns.Add("TamanyoW", GetType(Integer))
            Me.Columns.Add("TamanyoH", GetType(Integer))
            Me.Columns.Add("Texto1", GetType(String))
            Me.Columns.Add("Texto2", GetType(String))
            Me.Columns.Add("Funcion", GetType(Integer))
            Me.Columns.Add("CodTeclaProgramada", GetType(Decimal))
            Me.Columns.Add("ColorFiltro", GetType(Integer))
            Me.Columns.Add("Disabled", GetType(Boolean))
            Me.Columns.Add("Intermitente", GetType(Boolean))
        End Sub

        Public ReadOnly Property PaginaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Pagina")
            End Get
        End Property

        Public ReadOnly Property FilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Fila")
            End Get
        End Property

        Public ReadOnly Property ColumnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Columna")
            End Get
        End Property

        Public ReadOnly Property TamanyoWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TamanyoW")
            End Get
        End Property

        Public ReadOnly Property TamanyoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TamanyoH")
            End Get
        End Property

        Public ReadOnly Property Texto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Texto1")
            End Get
        End Property

        Public ReadOnly Property Texto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Texto2")
            End Get
        End Property

        Public ReadOnly Property FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Funcion")
            End Get
        End Property

        Public ReadOnly Property CodTeclaProgramadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CodTeclaProgramada")
            End Get
        End Property

        Public ReadOnly Property ColorFiltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ColorFiltro")
            End Get
        End Property

        Public ReadOnly Property DisabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Disabled")
            End Get
        End Property

        Public ReadOnly Property IntermitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Intermitente")
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based. An index outside 0 to Count-1 throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As BotoneraRow
            Get
                Return CType(Me.Rows(index), BotoneraRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from NewBotoneraRow and must not already be in a table. Otherwise
        ''' Rows.Add throws.
        ''' </summary>
        Public Overloads Sub AddBotoneraRow(ByVal row As BotoneraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The parameter order differs from the column order. TamanyoH comes before TamanyoW,
        ''' Funcion and ColorFiltro come before the two texts, and CodTeclaProgramada comes last.
        ''' Values are stored by name, so the columns are unaffected, but callers must pass
        ''' arguments in parameter order: swapping the fourth and fifth arguments swaps height and
        ''' width.
        ''' </summary>
        Public Overloads Function AddBotoneraRow(ByVal Pagina As Integer, ByVal Fila As Integer, ByVal Columna As Integer, ByVal TamanyoH As Integer, ByVal TamanyoW As Integer, ByVal Funcion As Integer, ByVal ColorFiltro As Integer, ByVal Texto1 As String, ByVal Texto2 As String, ByVal Disabled As Boolean, ByVal Intermitente As Boolean, ByVal CodTeclaProgramada As Decimal) As BotoneraRow
            Dim row As BotoneraRow = CType(Me.NewRow, BotoneraRow)
            row("Pagina") = Pagina
            row("Fila") = Fila
            row("Columna") = Columna
            row("TamanyoW") = TamanyoW
            row("TamanyoH") = TamanyoH
            row("Texto1") = Texto1
            row("Texto2") = Texto2
            row("Funcion") = Funcion
            row("CodTeclaProgramada") = CodTeclaProgramada
            row("ColorFiltro") = ColorFiltro
            row("Disabled") = Disabled
            row("Intermitente") = Intermitente
            ' The row is attached only after all twelve fields are set, so it never sits in the
            ' table half filled.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' The returned row is detached. Its fields are DBNull and it is not in Rows until it is
        ''' passed to AddBotoneraRow.
        ''' </summary>
        Public Function NewBotoneraRow() As BotoneraRow
            Return CType(Me.NewRow, BotoneraRow)
        End Function

        ''' <summary>The key at page, column and row, or Nothing.</summary>
        Public Function FindByPaginaColumnaFila(ByVal Pagina As Integer, ByVal Columna As Integer, ByVal Fila As Integer) As BotoneraRow
            ' This builds a filter expression. For example, Pagina 2, Columna 3, Fila 1 gives
            ' "Pagina = 2 AND Columna = 3 AND Fila = 1". The integers are formatted without
            ' quotes, so the comparisons are numeric. Note that the method takes the column before
            ' the row. A row whose Pagina, Columna or Fila is DBNull never matches.
            For Each r As BotoneraRow In Me.Select(String.Format("Pagina = {0} AND Columna = {1} AND Fila = {2}", Pagina, Columna, Fila))
                ' Returns the first row Select yields and ignores any further rows in the same
                ' cell.
                Return r
            Next
            ' This is reached when nothing matches, which includes an empty table.
            Return Nothing
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row at once and does not mark it Deleted.
        ''' </summary>
        Public Sub RemoveBotoneraRow(ByVal row As BotoneraRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' DataTable calls this when cloning or copying, so the copy stays a BotoneraDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraDataTable()
        End Function

        ''' <summary>
        ''' NewRow creates rows through this override. The casts to BotoneraRow in Item,
        ''' NewBotoneraRow, AddBotoneraRow and the Select loop rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class type the row arrays it creates, such as the results of Select, as
        ''' BotoneraRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraRow)
        End Function
    End Class

    Partial Public Class BotoneraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so only the table creates rows, through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Each typed getter casts the stored object, and a DBNull field makes the cast throw
        ''' InvalidCastException. Test IsPaginaNull, or the matching Is...Null method, first.
        ''' </summary>
        Public Property Pagina() As Integer
            Get
                Return CType(Me("Pagina"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Pagina") = value
            End Set
        End Property

        Public Function IsPaginaNull() As Boolean
            Return Me.IsNull("Pagina")
        End Function

        Public Sub SetPaginaNull()
            Me("Pagina") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fila is the row coordinate used by FindByPaginaColumnaFila. A DBNull value here makes
        ''' the key unfindable by that search.
        ''' </summary>
        Public Property Fila() As Integer
            Get
                Return CType(Me("Fila"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Fila") = value
            End Set
        End Property

        Public Function IsFilaNull() As Boolean
            Return Me.IsNull("Fila")
        End Function

        Public Sub SetFilaNull()
            Me("Fila") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Columna is the column coordinate used by the search. Setting it moves the key in the
        ''' grid without any duplicate check.
        ''' </summary>
        Public Property Columna() As Integer
            Get
                Return CType(Me("Columna"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Columna") = value
            End Set
        End Property

        Public Function IsColumnaNull() As Boolean
            Return Me.IsNull("Columna")
        End Function

        Public Sub SetColumnaNull()
            Me("Columna") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' TamanyoW is filled from the fifth argument of the value overload of AddBotoneraRow, not
        ''' the fourth.
        ''' </summary>
        Public Property TamanyoW() As Integer
            Get
                Return CType(Me("TamanyoW"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TamanyoW") = value
            End Set
        End Property

        Public Function IsTamanyoWNull() As Boolean
            Return Me.IsNull("TamanyoW")
        End Function

        Public Sub SetTamanyoWNull()
            Me("TamanyoW") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' TamanyoH comes from the fourth argument of that overload.
        ''' </summary>
        Public Property TamanyoH() As Integer
            Get
                Return CType(Me("TamanyoH"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TamanyoH") = value
            End Set
        End Property

        Public Function IsTamanyoHNull() As Boolean
            Return Me.IsNull("TamanyoH")
        End Function

        Public Sub SetTamanyoHNull()
            Me("TamanyoH") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other getters, read this only after IsTexto1Null returns False.
        ''' </summary>
        Public Property Texto1() As String
            Get
                Return CType(Me("Texto1"), String)
            End Get
            Set(ByVal value As String)
                Me("Texto1") = value
            End Set
        End Property

        Public Function IsTexto1Null() As Boolean
            Return Me.IsNull("Texto1")
        End Function

        Public Sub SetTexto1Null()
            Me("Texto1") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Texto2 is independent of Texto1, and either may stay DBNull.
        ''' </summary>
        Public Property Texto2() As String
            Get
                Return CType(Me("Texto2"), String)
            End Get
            Set(ByVal value As String)
                Me("Texto2") = value
            End Set
        End Property

        Public Function IsTexto2Null() As Boolean
            Return Me.IsNull("Texto2")
        End Function

        Public Sub SetTexto2Null()
            Me("Texto2") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Funcion is an Integer cast with the same null rule as the other fields.
        ''' </summary>
        Public Property Funcion() As Integer
            Get
                Return CType(Me("Funcion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Funcion") = value
            End Set
        End Property

        Public Function IsFuncionNull() As Boolean
            Return Me.IsNull("Funcion")
        End Function

        Public Sub SetFuncionNull()
            Me("Funcion") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This field is the only Decimal in the table. It is cast with CType to Decimal and throws
        ''' the same way on DBNull.
        ''' </summary>
        Public Property CodTeclaProgramada() As Decimal
            Get
                Return CType(Me("CodTeclaProgramada"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("CodTeclaProgramada") = value
            End Set
        End Property

        Public Function IsCodTeclaProgramadaNull() As Boolean
            Return Me.IsNull("CodTeclaProgramada")
        End Function

        Public Sub SetCodTeclaProgramadaNull()
            Me("CodTeclaProgramada") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ColorFiltro is filled from the seventh argument of the value overload, before the texts.
        ''' </summary>
        Public Property ColorFiltro() As Integer
            Get
                Return CType(Me("ColorFiltro"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ColorFiltro") = value
            End Set
        End Property

        Public Function IsColorFiltroNull() As Boolean
            Return Me.IsNull("ColorFiltro")
        End Function

        Public Sub SetColorFiltroNull()
            Me("ColorFiltro") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Disabled field that was never set holds DBNull, not False, so the getter throws
        ''' instead of reporting an enabled key. Test IsDisabledNull first.
        ''' </summary>
        Public Property Disabled() As Boolean
            Get
                Return CType(Me("Disabled"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Disabled") = value
            End Set
        End Property

        Public Function IsDisabledNull() As Boolean
            Return Me.IsNull("Disabled")
        End Function

        Public Sub SetDisabledNull()
            Me("Disabled") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Intermitente has the same rule as Disabled: an unset field reads as DBNull and makes the
        ''' cast throw.
        ''' </summary>
        Public Property Intermitente() As Boolean
            Get
                Return CType(Me("Intermitente"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Intermitente") = value
            End Set
        End Property

        Public Function IsIntermitenteNull() As Boolean
            Return Me.IsNull("Intermitente")
        End Function

        ''' <summary>
        ''' This writes Convert.DBNull, so IsIntermitenteNull returns True, and the getter throws
        ''' until a Boolean is written again.
        ''' </summary>
        Public Sub SetIntermitenteNull()
            Me("Intermitente") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
