''' <summary>
''' Typed DataSet DsMensajesHandy, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsMensajesHandy
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the schema in code: one table, added under the name "Mensaje". The Mensaje property
    ''' finds the table by that name, so the TableName set in MensajeDataTable must stay the same.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsMensajesHandy"
        Me.Tables.Add(New MensajeDataTable())
    End Sub

    ''' <summary>
    ''' The base Clone copies the table and column structure but none of the rows. The cast holds
    ''' because the base builds the copy as an instance of the runtime type, which is this class.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsMensajesHandy = CType(MyBase.Clone, DsMensajesHandy)
        Return cln
    End Function

    ''' <summary>
    ''' Looks the table up by name on every call instead of caching it, so the result always follows
    ''' the current Tables collection.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Mensaje() As MensajeDataTable
        Get
            Return CType(Me.Tables("Mensaje"), MensajeDataTable)
        End Get
    End Property

    Partial Public Class MensajeDataTable
        Inherits Global.System.Data.TypedTableBase(Of MensajeRow)

        ''' <summary>
        ''' Id is made the primary key, which makes it unique and non-nullable once a row is in the
        ''' table. Adding a second row with Id 7 when one already exists raises a
        ''' ConstraintException.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Mensaje"
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("FechaHoraEnvio", GetType(Date))
            Me.Columns.Add("Remitente", GetType(String))
            Me.Columns.Add("Texto", GetType(String))
            Me.Columns.Add("Salon", GetType(Decimal))
            Me.Columns.Add("Mesa", GetType(Decimal))
            Me.Columns.Add("Leido", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Id")}
        End Sub

        ''' <summary>
        ''' Each column accessor looks its column up by name on every call. Renaming a column in the
        ''' constructor without changing these accessors makes them return Nothing.
        ''' </summary>
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Id")
            End Get
        End Property

        Public ReadOnly Property FechaHoraEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("FechaHoraEnvio")
            End Get
        End Property

        Public ReadOnly Property RemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Remitente")
            End Get
        End Property

        Public ReadOnly Property TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Texto")
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Salon")
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Mesa")
            End Get
        End Property

        Public ReadOnly Property LeidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Leido")
            End Get
        End Property

        ''' <summary>
        ''' The index is the row's position in Rows, not its Id. After rows with Id 10 and Id 4 are
        ''' added in that order, Item(0) is the Id 10 row, and an index past the end throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As MensajeRow
            Get
                Return CType(Me.Rows(index), MensajeRow)
            End Get
        End Property

        ''' <summary>
        ''' The row should come from NewMensajeRow on this same table. A row that belongs to another
        ''' table, or is already added, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddMensajeRow(ByVal row As MensajeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills a new row column by column and then adds it. If Rows.Add throws, for example on a
        ''' duplicate Id, the row is left detached and the table is unchanged.
        ''' </summary>
        Public Overloads Function AddMensajeRow(ByVal Id As Integer, ByVal FechaHoraEnvio As Date, ByVal Remitente As String, ByVal Texto As String, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Leido As Boolean) As MensajeRow
            Dim row As MensajeRow = CType(Me.NewRow, MensajeRow)
            row("Id") = Id
            row("FechaHoraEnvio") = FechaHoraEnvio
            row("Remitente") = Remitente
            row("Texto") = Texto
            row("Salon") = Salon
            row("Mesa") = Mesa
            row("Leido") = Leido
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached MensajeRow that is not in the table until it is passed to
        ''' AddMensajeRow. The cast works because NewRow goes through NewRowFromBuilder below.
        ''' </summary>
        Public Function NewMensajeRow() As MensajeRow
            Return CType(Me.NewRow, MensajeRow)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so it does not show up
        ''' later as a pending deletion in the table's changes.
        ''' </summary>
        Public Sub RemoveMensajeRow(ByVal row As MensajeRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Called by the base class when it clones or copies the table, so the copy stays a
        ''' MensajeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MensajeDataTable()
        End Function

        ''' <summary>
        ''' NewRow builds every row through this method. Without it, the casts to MensajeRow in
        ''' NewMensajeRow and AddMensajeRow would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MensajeRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it creates row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MensajeRow)
        End Function
    End Class

    Partial Public Class MensajeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are made only through the table's NewRow, never directly by callers.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Reading a null Id throws an InvalidCastException, so check IsIdNull first. A null Id is
        ''' only possible while the row is still detached.
        ''' </summary>
        Public Property Id() As Integer
            Get
                Return CType(Me("Id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Id") = value
            End Set
        End Property

        Public Function IsIdNull() As Boolean
            Return Me.IsNull("Id")
        End Function

        ''' <summary>
        ''' Id is the primary key, so a null Id is not accepted once the row is in the table.
        ''' </summary>
        Public Sub SetIdNull()
            Me("Id") = Global.System.Convert.DBNull
        End Sub

        Public Property FechaHoraEnvio() As Date
            Get
                Return CType(Me("FechaHoraEnvio"), Date)
            End Get
            Set(ByVal value As Date)
                Me("FechaHoraEnvio") = value
            End Set
        End Property

        Public Function IsFechaHoraEnvioNull() As Boolean
            Return Me.IsNull("FechaHoraEnvio")
        End Function

        Public Sub SetFechaHoraEnvioNull()
            Me("FechaHoraEnvio") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CType cannot turn DBNull into a String, so a null Remitente throws here instead of
        ''' returning Nothing. Call IsRemitenteNull first.
        ''' </summary>
        Public Property Remitente() As String
            Get
                Return CType(Me("Remitente"), String)
            End Get
            Set(ByVal value As String)
                Me("Remitente") = value
            End Set
        End Property

        Public Function IsRemitenteNull() As Boolean
            Return Me.IsNull("Remitente")
        End Function

        Public Sub SetRemitenteNull()
            Me("Remitente") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' As with Remitente, a null Texto throws on read, so check IsTextoNull before reading.
        ''' </summary>
        Public Property Texto() As String
            Get
                Return CType(Me("Texto"), String)
            End Get
            Set(ByVal value As String)
                Me("Texto") = value
            End Set
        End Property

        Public Function IsTextoNull() As Boolean
            Return Me.IsNull("Texto")
        End Function

        Public Sub SetTextoNull()
            Me("Texto") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Salon is stored as Decimal. Reading it while it is null throws, so check IsSalonNull
        ''' first.
        ''' </summary>
        Public Property Salon() As Decimal
            Get
                Return CType(Me("Salon"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Salon") = value
            End Set
        End Property

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull("Salon")
        End Function

        Public Sub SetSalonNull()
            Me("Salon") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Mesa is stored as Decimal and follows the same rule: check IsMesaNull before reading.
        ''' </summary>
        Public Property Mesa() As Decimal
            Get
                Return CType(Me("Mesa"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Mesa") = value
            End Set
        End Property

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull("Mesa")
        End Function

        Public Sub SetMesaNull()
            Me("Mesa") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null Leido is neither True nor False. Reading it throws, so check IsLeidoNull first.
        ''' </summary>
        Public Property Leido() As Boolean
            Get
                Return CType(Me("Leido"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Leido") = value
            End Set
        End Property

        Public Function IsLeidoNull() As Boolean
            Return Me.IsNull("Leido")
        End Function

        Public Sub SetLeidoNull()
            Me("Leido") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
