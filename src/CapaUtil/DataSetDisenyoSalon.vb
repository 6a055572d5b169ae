''' <summary>
''' Typed DataSet DataSetDisenyoSalon, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DataSetDisenyoSalon
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the whole schema in code: three tables, then two relations that link Mesas and
    ''' Objetos rows to their Salon row through equal Salon_Id values.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' DataSetName is the root element name when the DataSet is written to or read from XML.
        Me.DataSetName = "DataSetDisenyoSalon"
        ' The tables must be added before the relations below, because those relations find their
        ' columns by table and column name in Me.Tables.
        Me.Tables.Add(New SalonDataTable())
        Me.Tables.Add(New MesasDataTable())
        Me.Tables.Add(New ObjetosDataTable())
        ' The last argument, createConstraints = False, adds no unique or foreign-key constraint
        ' for the link. A Mesas or Objetos row may therefore hold a Salon_Id with no matching
        ' Salon row, or DBNull, and changing or removing a Salon row does not cascade to its
        ' children.
        Me.Relations.Add("Salon_Mesas", Me.Tables("Salon").Columns("Salon_Id"), Me.Tables("Mesas").Columns("Salon_Id"), False)
        Me.Relations.Add("Salon_Objetos", Me.Tables("Salon").Columns("Salon_Id"), Me.Tables("Objetos").Columns("Salon_Id"), False)
        ' Nested = True applies to both relations, so XML output writes each Mesas and Objetos row
        ' inside the element of its parent Salon row instead of as separate top-level elements.
        For Each r As Global.System.Data.DataRelation In Me.Relations : r.Nested = True : Next
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema (tables, columns and relations) but not the rows. It
    ''' creates an instance of the runtime type, so the cast to DataSetDisenyoSalon succeeds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetDisenyoSalon = CType(MyBase.Clone, DataSetDisenyoSalon)
        Return cln
    End Function

    ''' <summary>
    ''' Each typed table property looks its table up by name on every call. If the table has been
    ''' removed from Tables, the lookup gives Nothing and the property returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Salon() As SalonDataTable
        Get
            Return CType(Me.Tables("Salon"), SalonDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Mesas() As MesasDataTable
        Get
            Return CType(Me.Tables("Mesas"), MesasDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Objetos() As ObjetosDataTable
        Get
            Return CType(Me.Tables("Objetos"), ObjetosDataTable)
        End Get
    End Property

    Partial Public Class SalonDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonRow)

        ''' <summary>
        ''' The column order set here is the ItemArray order. Salon is the only table in this
        ''' DataSet with a primary key.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Salon"
            Me.Columns.Add("Salon_Id", GetType(Integer))
            ' Salon_Id is filled from the column's auto-increment counter when a row is created,
            ' with seed 0 and step 1 unless changed. On a fresh table the first two rows added
            ' through AddSalonRow(zNumeroSalon) get Salon_Id 0 and 1.
            Me.Columns("Salon_Id").AutoIncrement = True
            Me.Columns.Add("zNumeroSalon", GetType(Decimal))
            Me.Columns.Add("zTipoFondo", GetType(Integer))
            Me.Columns.Add("zDetalleTextura", GetType(Double))
            Me.Columns.Add("zColorFondo", GetType(Integer))
            Me.Columns.Add("zRecursoTextura", GetType(Integer))
            Me.Columns.Add("zRutaImagen", GetType(String))
            Me.Columns.Add("zColorComprobante", GetType(Integer))
            Me.Columns.Add("zColorFacturada", GetType(Integer))
            Me.Columns.Add("zColorOcupada", GetType(Integer))
            Me.Columns.Add("zMostrarComensalesSentados", GetType(Boolean))
            Me.Columns.Add("zMostrarTiempoOcupacionMesa", GetType(Boolean))
            ' The primary key makes Salon_Id unique and non-null in this table. Adding a second
            ' row with an existing Salon_Id fails in Rows.Add.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Salon_Id")}
        End Sub

        ''' <summary>
        ''' Only Salon_Id and zNumeroSalon have column accessors on this table. Other columns are
        ''' reached through Columns by name.
        ''' </summary>
        Public ReadOnly Property Salon_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Salon_Id")
            End Get
        End Property

        Public ReadOnly Property zNumeroSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zNumeroSalon")
            End Get
        End Property

        ''' <summary>
        ''' Index is a position in Rows, not a Salon_Id. A position outside 0 to Rows.Count - 1
        ''' raises an exception from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As SalonRow
            Get
                Return CType(Me.Rows(index), SalonRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must be a detached row created by this table, for example by NewSalonRow. A row
        ''' that belongs to another table, or one already added, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddSalonRow(ByVal row As SalonRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Sets only zNumeroSalon. Salon_Id comes from the auto-increment counter and every other
        ''' column stays DBNull, so their typed getters throw until values are assigned. Example:
        ''' AddSalonRow(3D) on an empty table gives Salon_Id 0 and zNumeroSalon 3.
        ''' </summary>
        Public Overloads Function AddSalonRow(ByVal zNumeroSalon As Decimal) As SalonRow
            Dim row As SalonRow = CType(Me.NewRow, SalonRow)
            row("zNumeroSalon") = zNumeroSalon
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached row that already carries its auto-increment Salon_Id. It joins the
        ''' table only when passed to AddSalonRow.
        ''' </summary>
        Public Function NewSalonRow() As SalonRow
            Return CType(Me.NewRow, SalonRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted.
        ''' Because the relations have no constraints, Mesas and Objetos rows that pointed at it
        ''' keep their Salon_Id and their SalonRow property then returns Nothing.
        ''' </summary>
        Public Sub RemoveSalonRow(ByVal row As SalonRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' DataTable cloning and copying call this override, so copies of the table stay
        ''' SalonDataTable instead of plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonDataTable()
        End Function

        ''' <summary>
        ''' NewRow builds rows through this override. That is what makes the CType to SalonRow in
        ''' NewSalonRow and AddSalonRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonRow(builder)
        End Function

        ''' <summary>
        ''' The base table uses this type when it creates row arrays. That lets GetChildRows and
        ''' similar calls return arrays that can be cast to SalonRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonRow)
        End Function
    End Class

    Partial Public Class SalonRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are created only through the table's NewRow path and not directly by
        ''' outside code.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' The getter casts the stored value directly. When the column holds DBNull it throws
        ''' InvalidCastException, so call IszTipoFondoNull first for rows where the value may be
        ''' unset.
        ''' </summary>
        Public Property zTipoFondo() As Integer
            Get
                Return CType(Me("zTipoFondo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zTipoFondo") = value
            End Set
        End Property

        ''' <summary>
        ''' The null check is the only way to read an unset column without an exception.
        ''' AddSalonRow(zNumeroSalon) leaves this column DBNull.
        ''' </summary>
        Public Function IszTipoFondoNull() As Boolean
            Return Me.IsNull("zTipoFondo")
        End Function

        ''' <summary>
        ''' Stored as Double, unlike the Integer columns around it. A DBNull value throws on read
        ''' just as the others do.
        ''' </summary>
        Public Property zDetalleTextura() As Double
            Get
                Return CType(Me("zDetalleTextura"), Double)
            End Get
            Set(ByVal value As Double)
                Me("zDetalleTextura") = value
            End Set
        End Property

        Public Function IszDetalleTexturaNull() As Boolean
            Return Me.IsNull("zDetalleTextura")
        End Function

        Public Property zColorFondo() As Integer
            Get
                Return CType(Me("zColorFondo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zColorFondo") = value
            End Set
        End Property

        Public Function IszColorFondoNull() As Boolean
            Return Me.IsNull("zColorFondo")
        End Function

        Public Property zRecursoTextura() As Integer
            Get
                Return CType(Me("zRecursoTextura"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zRecursoTextura") = value
            End Set
        End Property

        Public Function IszRecursoTexturaNull() As Boolean
            Return Me.IsNull("zRecursoTextura")
        End Function

        ''' <summary>
        ''' CType from DBNull to String throws InvalidCastException rather than returning Nothing or
        ''' an empty string, so check IszRutaImagenNull before reading.
        ''' </summary>
        Public Property zRutaImagen() As String
            Get
                Return CType(Me("zRutaImagen"), String)
            End Get
            Set(ByVal value As String)
                Me("zRutaImagen") = value
            End Set
        End Property

        Public Function IszRutaImagenNull() As Boolean
            Return Me.IsNull("zRutaImagen")
        End Function

        ''' <summary>
        ''' The Integer color columns store whatever Integer the caller assigns. No range is
        ''' enforced by this table.
        ''' </summary>
        Public Property zColorComprobante() As Integer
            Get
                Return CType(Me("zColorComprobante"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zColorComprobante") = value
            End Set
        End Property

        Public Function IszColorComprobanteNull() As Boolean
            Return Me.IsNull("zColorComprobante")
        End Function

        Public Property zColorFacturada() As Integer
            Get
                Return CType(Me("zColorFacturada"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zColorFacturada") = value
            End Set
        End Property

        Public Function IszColorFacturadaNull() As Boolean
            Return Me.IsNull("zColorFacturada")
        End Function

        Public Property zColorOcupada() As Integer
            Get
                Return CType(Me("zColorOcupada"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zColorOcupada") = value
            End Set
        End Property

        Public Function IszColorOcupadaNull() As Boolean
            Return Me.IsNull("zColorOcupada")
        End Function

        ''' <summary>
        ''' A DBNull value does not read as False. The getter throws instead, so test
        ''' IszMostrarComensalesSentadosNull when the flag may be unset.
        ''' </summary>
        Public Property zMostrarComensalesSentados() As Boolean
            Get
                Return CType(Me("zMostrarComensalesSentados"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("zMostrarComensalesSentados") = value
            End Set
        End Property

        Public Function IszMostrarComensalesSentadosNull() As Boolean
            Return Me.IsNull("zMostrarComensalesSentados")
        End Function

        Public Property zMostrarTiempoOcupacionMesa() As Boolean
            Get
                Return CType(Me("zMostrarTiempoOcupacionMesa"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("zMostrarTiempoOcupacionMesa") = value
            End Set
        End Property

        Public Function IszMostrarTiempoOcupacionMesaNull() As Boolean
            Return Me.IsNull("zMostrarTiempoOcupacionMesa")
        End Function

        ''' <summary>
        ''' Changing Salon_Id on a row already in the table must keep it unique under the primary
        ''' key. Child rows are not updated, so any Mesas or Objetos row holding the old value loses
        ''' its link to this row.
        ''' </summary>
        Public Property Salon_Id() As Integer
            Get
                Return CType(Me("Salon_Id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Salon_Id") = value
            End Set
        End Property

        Public Function IsSalon_IdNull() As Boolean
            Return Me.IsNull("Salon_Id")
        End Function

        ''' <summary>
        ''' Salon_Id is the table's primary key, which does not accept DBNull for a row that belongs
        ''' to the table.
        ''' </summary>
        Public Sub SetSalon_IdNull()
            Me("Salon_Id") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Salon row has its own zNumeroSalon, separate from the zNumeroSalon column on Mesas.
        ''' Neither value is copied to or checked against the other.
        ''' </summary>
        Public Property zNumeroSalon() As Decimal
            Get
                Return CType(Me("zNumeroSalon"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("zNumeroSalon") = value
            End Set
        End Property

        Public Function IszNumeroSalonNull() As Boolean
            Return Me.IsNull("zNumeroSalon")
        End Function

        Public Sub SetzNumeroSalonNull()
            Me("zNumeroSalon") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the Mesas rows whose Salon_Id equals this row's Salon_Id, or an empty array when
        ''' none match. The array comes from the child table, whose GetRowType is MesasRow, so the
        ''' cast to MesasRow() is valid.
        ''' </summary>
        Public Function GetMesasRows() As MesasRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Salon_Mesas")), MesasRow())
        End Function

        ''' <summary>
        ''' Works like GetMesasRows through the Salon_Objetos relation. Objetos rows with a DBNull
        ''' or unmatched Salon_Id never appear in any Salon row's result.
        ''' </summary>
        Public Function GetObjetosRows() As ObjetosRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Salon_Objetos")), ObjetosRow())
        End Function

    End Class

    Partial Public Class MesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of MesasRow)

        ''' <summary>
        ''' Mesas has no primary key and no constraints, so duplicate rows and repeated zNumeroMesa
        ''' values are accepted.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Mesas"
            ' A plain Integer column, not auto-incremented. It holds the parent's Salon_Id, copied
            ' in by AddMesasRow, the SalonRow setter or a direct assignment.
            Me.Columns.Add("Salon_Id", GetType(Integer))
            Me.Columns.Add("zTipoElemento", GetType(Integer))
            Me.Columns.Add("zForma", GetType(Integer))
            Me.Columns.Add("zMostrarPlatos", GetType(Boolean))
            Me.Columns.Add("zNumeroMesa", GetType(Decimal))
            Me.Columns.Add("zComensales", GetType(Integer))
            ' Kept apart from Salon_Id. The relation links rows only through Salon_Id, so this
            ' column can differ from the parent Salon row's zNumeroSalon.
            Me.Columns.Add("zNumeroSalon", GetType(Decimal))
            Me.Columns.Add("zOrientacion", GetType(Integer))
            Me.Columns.Add("zTamanyo", GetType(Integer))
            Me.Columns.Add("zPuntas", GetType(Integer))
            ' zX and zY are Integer columns, and nothing in this table limits their range.
            Me.Columns.Add("zX", GetType(Integer))
            Me.Columns.Add("zY", GetType(Integer))
        End Sub

        ''' <summary>
        ''' Each column accessor looks the column up by name on every call, so the column names set
        ''' in the constructor must stay in step with these lookups.
        ''' </summary>
        Public ReadOnly Property Salon_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Salon_Id")
            End Get
        End Property

        Public ReadOnly Property zTipoElementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zTipoElemento")
            End Get
        End Property

        Public ReadOnly Property zFormaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zForma")
            End Get
        End Property

        Public ReadOnly Property zMostrarPlatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zMostrarPlatos")
            End Get
        End Property

        Public ReadOnly Property zNumeroMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zNumeroMesa")
            End Get
        End Property

        Public ReadOnly Property zComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zComensales")
            End Get
        End Property

        Public ReadOnly Property zNumeroSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zNumeroSalon")
            End Get
        End Property

        Public ReadOnly Property zOrientacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zOrientacion")
            End Get
        End Property

        Public ReadOnly Property zTamanyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zTamanyo")
            End Get
        End Property

        Public ReadOnly Property zPuntasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zPuntas")
            End Get
        End Property

        Public ReadOnly Property zXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zX")
            End Get
        End Property

        Public ReadOnly Property zYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zY")
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows. Because the table has no key, this position is the only
        ''' built-in way to address a row here.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As MesasRow
            Get
                Return CType(Me.Rows(index), MesasRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must be a detached row from this table's NewMesasRow. Its Salon_Id decides which
        ''' Salon row, if any, it belongs to.
        ''' </summary>
        Public Overloads Sub AddMesasRow(ByVal row As MesasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Every column except Salon_Id receives the
        ''' argument passed, so only Salon_Id can be left DBNull by this overload.
        ''' </summary>
        Public Overloads Function AddMesasRow(ByVal parentSalonRowBySalon_Id As SalonRow, ByVal zTipoElemento As Integer, ByVal zForma As Integer, ByVal zMostrarPlatos As Boolean, ByVal zNumeroMesa As Decimal, ByVal zComensales As Integer, ByVal zNumeroSalon As Decimal, ByVal zOrientacion As Integer, ByVal zTamanyo As Integer, ByVal zPuntas As Integer, ByVal zX As Integer, ByVal zY As Integer) As MesasRow
            Dim row As MesasRow = CType(Me.NewRow, MesasRow)
            ' With a parent, the parent's current Salon_Id is copied by value. Example: a parent
            ' with Salon_Id 1 gives the new row Salon_Id 1, and that parent's GetMesasRows then
            ' includes it. With Nothing, Salon_Id stays DBNull and the row has no parent.
            If parentSalonRowBySalon_Id IsNot Nothing Then row("Salon_Id") = parentSalonRowBySalon_Id("Salon_Id")
            row("zTipoElemento") = zTipoElemento
            row("zForma") = zForma
            row("zMostrarPlatos") = zMostrarPlatos
            row("zNumeroMesa") = zNumeroMesa
            row("zComensales") = zComensales
            row("zNumeroSalon") = zNumeroSalon
            row("zOrientacion") = zOrientacion
            row("zTamanyo") = zTamanyo
            row("zPuntas") = zPuntas
            row("zX") = zX
            row("zY") = zY
            ' No foreign-key constraint exists, so Rows.Add accepts the row even when its Salon_Id
            ' matches no Salon row.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' The returned row is detached until passed to AddMesasRow. Its columns start as DBNull
        ''' because none has a default or auto-increment here.
        ''' </summary>
        Public Function NewMesasRow() As MesasRow
            Return CType(Me.NewRow, MesasRow)
        End Function

        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted. The parent
        ''' Salon row is not affected.
        ''' </summary>
        Public Sub RemoveMesasRow(ByVal row As MesasRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Keeps table copies made by cloning typed as MesasDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MesasDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow produce MesasRow instances, which the casts in NewMesasRow and AddMesasRow
        ''' rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MesasRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base table create MesasRow arrays. SalonRow.GetMesasRows casts the result of
        ''' GetChildRows to MesasRow() and depends on this.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MesasRow)
        End Function
    End Class

    Partial Public Class MesasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Rows are built only by the table through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Assigning Salon_Id directly re-links the row to whichever Salon row has that value.
        ''' Because no constraint exists, a value with no matching Salon row is accepted and leaves
        ''' the row without a parent.
        ''' </summary>
        Public Property Salon_Id() As Integer
            Get
                Return CType(Me("Salon_Id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Salon_Id") = value
            End Set
        End Property

        Public Function IsSalon_IdNull() As Boolean
            Return Me.IsNull("Salon_Id")
        End Function

        ''' <summary>
        ''' Clearing Salon_Id detaches the row from every Salon row. Its SalonRow property returns
        ''' Nothing and no GetMesasRows result includes it.
        ''' </summary>
        Public Sub SetSalon_IdNull()
            Me("Salon_Id") = Global.System.Convert.DBNull
        End Sub

        Public Property zTipoElemento() As Integer
            Get
                Return CType(Me("zTipoElemento"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zTipoElemento") = value
            End Set
        End Property

        Public Function IszTipoElementoNull() As Boolean
            Return Me.IsNull("zTipoElemento")
        End Function

        Public Sub SetzTipoElementoNull()
            Me("zTipoElemento") = Global.System.Convert.DBNull
        End Sub

        Public Property zForma() As Integer
            Get
                Return CType(Me("zForma"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zForma") = value
            End Set
        End Property

        Public Function IszFormaNull() As Boolean
            Return Me.IsNull("zForma")
        End Function

        Public Sub SetzFormaNull()
            Me("zForma") = Global.System.Convert.DBNull
        End Sub

        Public Property zMostrarPlatos() As Boolean
            Get
                Return CType(Me("zMostrarPlatos"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("zMostrarPlatos") = value
            End Set
        End Property

        Public Function IszMostrarPlatosNull() As Boolean
            Return Me.IsNull("zMostrarPlatos")
        End Function

        Public Sub SetzMostrarPlatosNull()
            Me("zMostrarPlatos") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' zNumeroMesa is Decimal, like zNumeroSalon, while the layout columns are Integer. Reading
        ''' it while DBNull throws InvalidCastException.
        ''' </summary>
        Public Property zNumeroMesa() As Decimal
            Get
                Return CType(Me("zNumeroMesa"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("zNumeroMesa") = value
            End Set
        End Property

        Public Function IszNumeroMesaNull() As Boolean
            Return Me.IsNull("zNumeroMesa")
        End Function

        Public Sub SetzNumeroMesaNull()
            Me("zNumeroMesa") = Global.System.Convert.DBNull
        End Sub

        Public Property zComensales() As Integer
            Get
                Return CType(Me("zComensales"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zComensales") = value
            End Set
        End Property

        Public Function IszComensalesNull() As Boolean
            Return Me.IsNull("zComensales")
        End Function

        Public Sub SetzComensalesNull()
            Me("zComensales") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Separate from the relation. Setting this value does not move the row to another Salon
        ''' row. Only Salon_Id does that.
        ''' </summary>
        Public Property zNumeroSalon() As Decimal
            Get
                Return CType(Me("zNumeroSalon"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("zNumeroSalon") = value
            End Set
        End Property

        Public Function IszNumeroSalonNull() As Boolean
            Return Me.IsNull("zNumeroSalon")
        End Function

        Public Sub SetzNumeroSalonNull()
            Me("zNumeroSalon") = Global.System.Convert.DBNull
        End Sub

        Public Property zOrientacion() As Integer
            Get
                Return CType(Me("zOrientacion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zOrientacion") = value
            End Set
        End Property

        Public Function IszOrientacionNull() As Boolean
            Return Me.IsNull("zOrientacion")
        End Function

        Public Sub SetzOrientacionNull()
            Me("zOrientacion") = Global.System.Convert.DBNull
        End Sub

        Public Property zTamanyo() As Integer
            Get
                Return CType(Me("zTamanyo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zTamanyo") = value
            End Set
        End Property

        Public Function IszTamanyoNull() As Boolean
            Return Me.IsNull("zTamanyo")
        End Function

        Public Sub SetzTamanyoNull()
            Me("zTamanyo") = Global.System.Convert.DBNull
        End Sub

        Public Property zPuntas() As Integer
            Get
                Return CType(Me("zPuntas"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zPuntas") = value
            End Set
        End Property

        Public Function IszPuntasNull() As Boolean
            Return Me.IsNull("zPuntas")
        End Function

        Public Sub SetzPuntasNull()
            Me("zPuntas") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reading zX on a row created by NewMesasRow and never assigned throws, because the column
        ''' starts as DBNull.
        ''' </summary>
        Public Property zX() As Integer
            Get
                Return CType(Me("zX"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zX") = value
            End Set
        End Property

        Public Function IszXNull() As Boolean
            Return Me.IsNull("zX")
        End Function

        Public Sub SetzXNull()
            Me("zX") = Global.System.Convert.DBNull
        End Sub

        Public Property zY() As Integer
            Get
                Return CType(Me("zY"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zY") = value
            End Set
        End Property

        Public Function IszYNull() As Boolean
            Return Me.IsNull("zY")
        End Function

        Public Sub SetzYNull()
            Me("zY") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The getter returns the Salon row whose Salon_Id equals this row's Salon_Id. It returns
        ''' Nothing when Salon_Id is DBNull or no Salon row matches.
        ''' </summary>
        Public Property SalonRow() As SalonRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Salon_Mesas")), SalonRow)
            End Get
            Set(ByVal value As SalonRow)
                ' SetParentRow copies the parent's Salon_Id into this row. Passing Nothing sets
                ' Salon_Id to DBNull. The parent must be a row of this DataSet's Salon table.
                Me.SetParentRow(value, Me.Table.ParentRelations("Salon_Mesas"))
            End Set
        End Property

    End Class

    Partial Public Class ObjetosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ObjetosRow)

        ''' <summary>
        ''' Like Mesas, Objetos has no primary key or constraints. Rows attach to a Salon row only
        ''' through the shared Salon_Id value.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Objetos"
            ' Not auto-incremented. It holds a copy of the parent Salon_Id, or DBNull when the
            ' object belongs to no Salon row.
            Me.Columns.Add("Salon_Id", GetType(Integer))
            Me.Columns.Add("zTipoObjeto", GetType(Integer))
            ' The only String column in this table. The other columns, apart from Salon_Id, are
            ' Integer attributes of the object.
            Me.Columns.Add("zRutaImagen", GetType(String))
            Me.Columns.Add("zColorFondo", GetType(Integer))
            Me.Columns.Add("zBordeColor", GetType(Integer))
            Me.Columns.Add("zBordeWidth", GetType(Integer))
            Me.Columns.Add("zBordeEstilo", GetType(Integer))
            Me.Columns.Add("zX", GetType(Integer))
            Me.Columns.Add("zY", GetType(Integer))
            Me.Columns.Add("zWidth", GetType(Integer))
            Me.Columns.Add("zHeight", GetType(Integer))
        End Sub

        ''' <summary>
        ''' Returns the same column the Salon_Objetos relation uses as its child column.
        ''' </summary>
        Public ReadOnly Property Salon_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Salon_Id")
            End Get
        End Property

        Public ReadOnly Property zTipoObjetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zTipoObjeto")
            End Get
        End Property

        Public ReadOnly Property zRutaImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zRutaImagen")
            End Get
        End Property

        Public ReadOnly Property zColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zColorFondo")
            End Get
        End Property

        Public ReadOnly Property zBordeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zBordeColor")
            End Get
        End Property

        Public ReadOnly Property zBordeWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zBordeWidth")
            End Get
        End Property

        Public ReadOnly Property zBordeEstiloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zBordeEstilo")
            End Get
        End Property

        Public ReadOnly Property zXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zX")
            End Get
        End Property

        Public ReadOnly Property zYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zY")
            End Get
        End Property

        Public ReadOnly Property zWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zWidth")
            End Get
        End Property

        Public ReadOnly Property zHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("zHeight")
            End Get
        End Property

        ''' <summary>
        ''' A positional index into Rows. Positions shift when earlier rows are removed.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ObjetosRow
            Get
                Return CType(Me.Rows(index), ObjetosRow)
            End Get
        End Property

        ''' <summary>
        ''' Accepts only a detached row from this table. Its current Salon_Id decides its parent
        ''' Salon row.
        ''' </summary>
        Public Overloads Sub AddObjetosRow(ByVal row As ObjetosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills every column from the arguments except Salon_Id, which depends on the parent
        ''' argument. Same pattern as AddMesasRow.
        ''' </summary>
        Public Overloads Function AddObjetosRow(ByVal parentSalonRowBySalon_Id As SalonRow, ByVal zTipoObjeto As Integer, ByVal zRutaImagen As String, ByVal zColorFondo As Integer, ByVal zBordeColor As Integer, ByVal zBordeWidth As Integer, ByVal zBordeEstilo As Integer, ByVal zX As Integer, ByVal zY As Integer, ByVal zWidth As Integer, ByVal zHeight As Integer) As ObjetosRow
            Dim row As ObjetosRow = CType(Me.NewRow, ObjetosRow)
            ' Copies the parent's Salon_Id by value. If the parent's Salon_Id changes later, this
            ' row keeps the old value and loses its link, because the relation has no cascading
            ' constraint.
            If parentSalonRowBySalon_Id IsNot Nothing Then row("Salon_Id") = parentSalonRowBySalon_Id("Salon_Id")
            row("zTipoObjeto") = zTipoObjeto
            row("zRutaImagen") = zRutaImagen
            row("zColorFondo") = zColorFondo
            row("zBordeColor") = zBordeColor
            row("zBordeWidth") = zBordeWidth
            row("zBordeEstilo") = zBordeEstilo
            row("zX") = zX
            row("zY") = zY
            row("zWidth") = zWidth
            row("zHeight") = zHeight
            ' Accepted even when Salon_Id matches no Salon row, since the relation was created
            ' without constraints.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' The returned row is detached until passed to AddObjetosRow, and all its columns start as
        ''' DBNull.
        ''' </summary>
        Public Function NewObjetosRow() As ObjetosRow
            Return CType(Me.NewRow, ObjetosRow)
        End Function

        ''' <summary>
        ''' Removes the row outright. The Salon row's GetObjetosRows result simply no longer
        ''' includes it.
        ''' </summary>
        Public Sub RemoveObjetosRow(ByVal row As ObjetosRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Used when the table is cloned, so the copy is an ObjetosDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ObjetosDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow return ObjetosRow, which NewObjetosRow and AddObjetosRow cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ObjetosRow(builder)
        End Function

        ''' <summary>
        ''' Lets GetChildRows on the Salon_Objetos relation return an array that
        ''' SalonRow.GetObjetosRows can cast to ObjetosRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ObjetosRow)
        End Function
    End Class

    Partial Public Class ObjetosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Setting Salon_Id is how the row moves between Salon rows. Any Integer is accepted,
        ''' including one with no matching Salon row.
        ''' </summary>
        Public Property Salon_Id() As Integer
            Get
                Return CType(Me("Salon_Id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Salon_Id") = value
            End Set
        End Property

        Public Function IsSalon_IdNull() As Boolean
            Return Me.IsNull("Salon_Id")
        End Function

        Public Sub SetSalon_IdNull()
            Me("Salon_Id") = Global.System.Convert.DBNull
        End Sub

        Public Property zTipoObjeto() As Integer
            Get
                Return CType(Me("zTipoObjeto"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zTipoObjeto") = value
            End Set
        End Property

        Public Function IszTipoObjetoNull() As Boolean
            Return Me.IsNull("zTipoObjeto")
        End Function

        Public Sub SetzTipoObjetoNull()
            Me("zTipoObjeto") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reading a DBNull value through CType to String throws InvalidCastException, so check
        ''' IszRutaImagenNull first.
        ''' </summary>
        Public Property zRutaImagen() As String
            Get
                Return CType(Me("zRutaImagen"), String)
            End Get
            Set(ByVal value As String)
                Me("zRutaImagen") = value
            End Set
        End Property

        Public Function IszRutaImagenNull() As Boolean
            Return Me.IsNull("zRutaImagen")
        End Function

        ''' <summary>
        ''' After this call, IszRutaImagenNull returns True and the getter throws until a new value
        ''' is set.
        ''' </summary>
        Public Sub SetzRutaImagenNull()
            Me("zRutaImagen") = Global.System.Convert.DBNull
        End Sub

        Public Property zColorFondo() As Integer
            Get
                Return CType(Me("zColorFondo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zColorFondo") = value
            End Set
        End Property

        Public Function IszColorFondoNull() As Boolean
            Return Me.IsNull("zColorFondo")
        End Function

        Public Sub SetzColorFondoNull()
            Me("zColorFondo") = Global.System.Convert.DBNull
        End Sub

        Public Property zBordeColor() As Integer
            Get
                Return CType(Me("zBordeColor"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zBordeColor") = value
            End Set
        End Property

        Public Function IszBordeColorNull() As Boolean
            Return Me.IsNull("zBordeColor")
        End Function

        Public Sub SetzBordeColorNull()
            Me("zBordeColor") = Global.System.Convert.DBNull
        End Sub

        Public Property zBordeWidth() As Integer
            Get
                Return CType(Me("zBordeWidth"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zBordeWidth") = value
            End Set
        End Property

        Public Function IszBordeWidthNull() As Boolean
            Return Me.IsNull("zBordeWidth")
        End Function

        Public Sub SetzBordeWidthNull()
            Me("zBordeWidth") = Global.System.Convert.DBNull
        End Sub

        Public Property zBordeEstilo() As Integer
            Get
                Return CType(Me("zBordeEstilo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zBordeEstilo") = value
            End Set
        End Property

        Public Function IszBordeEstiloNull() As Boolean
            Return Me.IsNull("zBordeEstilo")
        End Function

        Public Sub SetzBordeEstiloNull()
            Me("zBordeEstilo") = Global.System.Convert.DBNull
        End Sub

        Public Property zX() As Integer
            Get
                Return CType(Me("zX"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zX") = value
            End Set
        End Property

        Public Function IszXNull() As Boolean
            Return Me.IsNull("zX")
        End Function

        Public Sub SetzXNull()
            Me("zX") = Global.System.Convert.DBNull
        End Sub

        Public Property zY() As Integer
            Get
                Return CType(Me("zY"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zY") = value
            End Set
        End Property

        Public Function IszYNull() As Boolean
            Return Me.IsNull("zY")
        End Function

        Public Sub SetzYNull()
            Me("zY") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' zWidth and zHeight are plain Integers. The table does not require them to be positive.
        ''' </summary>
        Public Property zWidth() As Integer
            Get
                Return CType(Me("zWidth"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zWidth") = value
            End Set
        End Property

        Public Function IszWidthNull() As Boolean
            Return Me.IsNull("zWidth")
        End Function

        Public Sub SetzWidthNull()
            Me("zWidth") = Global.System.Convert.DBNull
        End Sub

        Public Property zHeight() As Integer
            Get
                Return CType(Me("zHeight"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("zHeight") = value
            End Set
        End Property

        Public Function IszHeightNull() As Boolean
            Return Me.IsNull("zHeight")
        End Function

        Public Sub SetzHeightNull()
            Me("zHeight") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The getter resolves the parent through Salon_Objetos by matching Salon_Id. It gives
        ''' Nothing for an orphan row or a DBNull Salon_Id.
        ''' </summary>
        Public Property SalonRow() As SalonRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Salon_Objetos")), SalonRow)
            End Get
            Set(ByVal value As SalonRow)
                ' Copies the given Salon row's Salon_Id into this row, or sets it to DBNull when
                ' value is Nothing. GetObjetosRows on the new parent then includes this row.
                Me.SetParentRow(value, Me.Table.ParentRelations("Salon_Objetos"))
            End Set
        End Property

    End Class

End Class
