Option Strict Off
Option Explicit On

' DsEntradaMasivaArticulos: a typed DataSet, written in the designer's
' own shape (in memory). Articulos: the rows of the bulk article entry and price change screens (FormsBasicos
' ArticleMassEntryForm, PriceChangeForm), one new article each; a cell left empty holds 0, False or "" (the
' save reads every column). ArticulosGraficos: the articles whose key graphic FormsBasicos GraphicsAssignmentForm
' assigns (Modificado marks a changed one).

Partial Public Class DsEntradaMasivaArticulos
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the Articulos table inside Tables. InitClass sets it when the set is
    ''' built and InitVars re-reads it after a clone, so the Articulos property returns whatever
    ''' this field holds at that moment.
    ''' </summary>
    Private tableArticulos As ArticulosDataTable
    ''' <summary>
    ''' Same role for the ArticulosGraficos table; it is Nothing if the collection holds no table of
    ''' that name when InitVars runs.
    ''' </summary>
    Private tableArticulosGraficos As ArticulosGraficosDataTable

    ''' <summary>
    ''' Builds an empty set that already holds both tables with all their columns and column
    ''' defaults, so rows can be added straight away without loading any schema first.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the name, namespace, constraint setting and
        ' both tables are put in place as one initialization step, and EndInit runs only after
        ' both tables are in the collection.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the name up in Tables. If the table objects are
    ''' replaced, InitVars must run again or this property keeps pointing at the old table. The
    ''' attributes hide it from the property grid and have its contents serialized rather than the
    ''' reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articulos() As ArticulosDataTable
        Get
            Return Me.tableArticulos
        End Get
    End Property

    ''' <summary>
    ''' Works like Articulos for the second table; it yields Nothing if InitVars found no table
    ''' named ArticulosGraficos in the collection.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArticulosGraficos() As ArticulosGraficosDataTable
        Get
            Return Me.tableArticulosGraficos
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema of both tables into a new set of this same type; rows are not copied,
    ''' since the base Clone copies structure only.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone builds the new set's tables itself, so the typed fields of cln still have
        ' to be pointed at those tables before cln is usable.
        Dim cln As DsEntradaMasivaArticulos = CType(MyBase.Clone,DsEntradaMasivaArticulos)
        ' Re-reads both tables by name from the clone's own collection and rebinds each table's
        ' column fields, so cln.Articulos and cln.ArticulosGraficos refer to the clone's tables.
        cln.InitVars
        ' Carried over explicitly so that the clone serializes its schema the same way this set
        ' does, which is IncludeSchema as set in InitClass unless a caller changed it.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shortcut used by Clone: it rebinds both the table fields and the column fields inside each
    ''' table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by name. When initTable is True it also rebinds that table's column
    ''' fields. A name missing from Tables gives Nothing and skips that table's InitVars. A table
    ''' with the right name but a different class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables("Articulos") returns Nothing when no table of that name is present, and CType of
        ' Nothing gives Nothing, so this line throws only for a table of the wrong type.
        Me.tableArticulos = CType(MyBase.Tables("Articulos"),ArticulosDataTable)
        If (initTable = true) Then
            ' The guard is needed because the lookup above can yield Nothing; calling InitVars on
            ' Nothing would raise a NullReferenceException.
            If (Not (Me.tableArticulos) Is Nothing) Then
                Me.tableArticulos.InitVars
            End If
        End If
        ' Same lookup and guard as for Articulos, applied to the second table by its own name.
        Me.tableArticulosGraficos = CType(MyBase.Tables("ArticulosGraficos"),ArticulosGraficosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulosGraficos) Is Nothing) Then
                Me.tableArticulosGraficos.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name, XML prefix and namespace and turns on constraint checks. It then adds
    ''' the two tables in a fixed order, Articulos at index 0 and ArticulosGraficos at index 1, so
    ''' code that reads Tables by index depends on this order.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsEntradaMasivaArticulos"
        Me.Prefix = ""
        ' The namespace is written into this set's XML and checked when XML is read back, so
        ' changing it changes what the set produces and accepts.
        Me.Namespace = "http://tempuri.org/DsEntradaMasivaArticulos.xsd"
        ' Constraint checking is on, but neither table declares a key or unique constraint, so
        ' both tables accept several rows with the same Codigo.
        Me.EnforceConstraints = true
        ' The schema is carried with the data when the set is serialized, so the receiving side
        ' rebuilds the same columns and defaults.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's own constructor creates its columns before the table joins the collection,
        ' so the table is complete when Add runs.
        Me.tableArticulos = New ArticulosDataTable()
        MyBase.Tables.Add(Me.tableArticulos)
        Me.tableArticulosGraficos = New ArticulosGraficosDataTable()
        MyBase.Tables.Add(Me.tableArticulosGraficos)
    End Sub

    ''' <summary>
    ''' Handler shape for the four Articulos row events; e carries the typed row and the
    ''' DataRowAction that triggered the event.
    ''' </summary>
    Public Delegate Sub ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticulosRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the four ArticulosGraficos row events, built the same way as the Articulos
    ''' one.
    ''' </summary>
    Public Delegate Sub ArticulosGraficosRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticulosGraficosRowChangeEvent)

    Partial Public Class ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticulosRow)
        ''' <summary>
        ''' The column fields are kept in the order InitClass adds the columns. That order is also
        ''' the parameter order of AddArticulosRow and the index order of ItemArray. In a table
        ''' built with the Friend constructor they stay Nothing until InitVars runs.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnDepartamento As Global.System.Data.DataColumn
        Private columnDesc_Departamento As Global.System.Data.DataColumn
        ''' <summary>
        ''' PVP1 to PVP5 are five separate Decimal columns rather than a list, so code that reads
        ''' every price has to name each one.
        ''' </summary>
        Private columnPVP1 As Global.System.Data.DataColumn
        Private columnPVP2 As Global.System.Data.DataColumn
        Private columnPVP3 As Global.System.Data.DataColumn
        Private columnPVP4 As Global.System.Data.DataColumn
        Private columnPVP5 As Global.System.Data.DataColumn
        Private columnCodigo_Iva As Global.System.Data.DataColumn
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        Private columnDesc_Graf_Lin1 As Global.System.Data.DataColumn
        Private columnDesc_Graf_Lin2 As Global.System.Data.DataColumn
        Private columnDesc_Graf_Lin3 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Coste_Manual is the only Boolean column in this table; Importe_Coste next to it is a
        ''' Decimal and Imp_Aux is a String.
        ''' </summary>
        Private columnCoste_Manual As Global.System.Data.DataColumn
        Private columnImporte_Coste As Global.System.Data.DataColumn
        Private columnImp_Aux As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnDto3 As Global.System.Data.DataColumn
        Private columnDto4 As Global.System.Data.DataColumn
        Private columnDto5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor: it names the table and creates all 22 columns with their defaults
        ''' inside an initialization bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The set's InitVars finds this table by this exact name, so renaming it would leave
            ' the set's Articulos field Nothing after a clone.
            Me.TableName = "Articulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and settings of another table without creating any columns. InitClass is
        ''' not called here, so every column field stays Nothing until InitVars runs. The table
        ''' passed in must belong to a DataSet, because table.DataSet is read in each comparison
        ''' below.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its set's value. Left alone, this table keeps following the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their text names, so two cultures with the same name count
            ' as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field, which the row class uses on every get and
        ''' set. Before InitVars has run on a table from the Friend constructor, these return
        ''' Nothing and row access fails.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' The row class reads and writes Descripcion through this column.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Departamento holds a Decimal code; Desc_Departamento holds its text separately, and
        ''' nothing here keeps the two in step.
        ''' </summary>
        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Desc_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Departamento
            End Get
        End Property

        ''' <summary>
        ''' This accessor and the next four hand out the five price columns in order PVP1 to PVP5.
        ''' </summary>
        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Iva and Porcen_Iva are both Decimal columns defaulting to 0, and no code here
        ''' links the percentage to the code.
        ''' </summary>
        Public ReadOnly Property Codigo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Iva
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        ''' <summary>
        ''' This accessor and the two that follow expose the three text lines Desc_Graf_Lin1 to
        ''' Desc_Graf_Lin3, each defaulting to "".
        ''' </summary>
        Public ReadOnly Property Desc_Graf_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Graf_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Graf_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf_Lin3
            End Get
        End Property

        ''' <summary>
        ''' Coste_Manual is a Boolean column whose default is False.
        ''' </summary>
        Public ReadOnly Property Coste_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_Manual
            End Get
        End Property

        Public ReadOnly Property Importe_CosteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Coste
            End Get
        End Property

        Public ReadOnly Property Imp_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux
            End Get
        End Property

        ''' <summary>
        ''' This accessor and the next four expose the five discount columns Dto1 to Dto5, each a
        ''' Decimal defaulting to 0.
        ''' </summary>
        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        Public ReadOnly Property Dto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto3
            End Get
        End Property

        Public ReadOnly Property Dto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto4
            End Get
        End Property

        Public ReadOnly Property Dto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted
        ''' yet. For example, with 3 rows and Delete called on one of them, the count stays 3 until
        ''' AcceptChanges runs.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes into Rows and casts the result to ArticulosRow. The cast succeeds because
        ''' NewRowFromBuilder makes every row of this table an ArticulosRow. An index outside 0 to
        ''' Count-1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticulosRow
            Get
                Return CType(Me.Rows(index),ArticulosRow)
            End Get
        End Property

        ''' <summary>
        ''' This and the next three events are raised from the On... overrides below, each after the
        ''' matching untyped DataTable event.
        ''' </summary>
        Public Event ArticulosRowChanging As ArticulosRowChangeEventHandler

        Public Event ArticulosRowChanged As ArticulosRowChangeEventHandler

        Public Event ArticulosRowDeleting As ArticulosRowChangeEventHandler

        Public Event ArticulosRowDeleted As ArticulosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewArticulosRow. Rows.Add throws if the row already belongs to a
        ''' table, so the same row object cannot be added twice.
        ''' </summary>
        Public Overloads Sub AddArticulosRow(ByVal row As ArticulosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The 22 arguments are stored by position, so
        ''' they must stay in the column order InitClass uses.
        ''' </summary>
        Public Overloads Function AddArticulosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Departamento As Decimal, ByVal Desc_Departamento As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal Codigo_Iva As Decimal, ByVal Porcen_Iva As Decimal, ByVal Desc_Graf_Lin1 As String, ByVal Desc_Graf_Lin2 As String, ByVal Desc_Graf_Lin3 As String, ByVal Coste_Manual As Boolean, ByVal Importe_Coste As Decimal, ByVal Imp_Aux As String, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal Dto5 As Decimal) As ArticulosRow
            Dim rowArticulosRow As ArticulosRow = CType(Me.NewRow,ArticulosRow)
            ' Position matters. For example, Codigo 1001, PVP1 2.5 and Dto1 10 land at indexes 0,
            ' 4 and 17, and Dto5 is last at index 21. A Nothing string in the array leaves that
            ' column at its default "".
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Departamento, Desc_Departamento, PVP1, PVP2, PVP3, PVP4, PVP5, Codigo_Iva, Porcen_Iva, Desc_Graf_Lin1, Desc_Graf_Lin2, Desc_Graf_Lin3, Coste_Manual, Importe_Coste, Imp_Aux, Dto1, Dto2, Dto3, Dto4, Dto5}
            rowArticulosRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, so the typed
            ' ArticulosRowChanging and ArticulosRowChanged events fire before the row is returned.
            Me.Rows.Add(rowArticulosRow)
            Return rowArticulosRow
        End Function

        ''' <summary>
        ''' Makes a schema-only copy; InitVars then binds the copy's column fields to the copy's own
        ''' columns instead of leaving them Nothing.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticulosDataTable = CType(MyBase.Clone,ArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this when it needs a new empty table of the same type, as during
        ''' Clone, so the copy is an ArticulosDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticulosDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name. A name missing from Columns leaves that field
        ''' Nothing, and later row access through it fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDesc_Departamento = MyBase.Columns("Desc_Departamento")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnCodigo_Iva = MyBase.Columns("Codigo_Iva")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnDesc_Graf_Lin1 = MyBase.Columns("Desc_Graf_Lin1")
            Me.columnDesc_Graf_Lin2 = MyBase.Columns("Desc_Graf_Lin2")
            Me.columnDesc_Graf_Lin3 = MyBase.Columns("Desc_Graf_Lin3")
            Me.columnCoste_Manual = MyBase.Columns("Coste_Manual")
            Me.columnImporte_Coste = MyBase.Columns("Importe_Coste")
            Me.columnImp_Aux = MyBase.Columns("Imp_Aux")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
        End Sub

        ''' <summary>
        ''' Creates the 22 columns in a fixed order and gives every one of them a default except
        ''' Codigo.
        ''' </summary>
        Private Sub InitClass()
            ' Codigo has no DefaultValue, so a new row holds DBNull here until a code is set.
            ' Reading Codigo before then throws StrongTypingException.
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' With the "" default, a row added without touching Descripcion reads "" instead of
            ' throwing.
            Me.columnDescripcion.DefaultValue = CType("",String)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            ' Departamento starts at 0 on every new row.
            Me.columnDepartamento.DefaultValue = CType(0D,Decimal)
            Me.columnDesc_Departamento = New Global.System.Data.DataColumn("Desc_Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Departamento)
            Me.columnDesc_Departamento.DefaultValue = CType("",String)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            ' A price of 0 on a new row looks the same as a price entered as 0; IsPVP1Null becomes
            ' True only after SetPVP1Null.
            Me.columnPVP1.DefaultValue = CType(0D,Decimal)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP2.DefaultValue = CType(0D,Decimal)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP3.DefaultValue = CType(0D,Decimal)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP4.DefaultValue = CType(0D,Decimal)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnPVP5.DefaultValue = CType(0D,Decimal)
            Me.columnCodigo_Iva = New Global.System.Data.DataColumn("Codigo_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Iva)
            ' The IVA code and the percentage below both start at 0 on a new row.
            Me.columnCodigo_Iva.DefaultValue = CType(0D,Decimal)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnPorcen_Iva.DefaultValue = CType(0D,Decimal)
            Me.columnDesc_Graf_Lin1 = New Global.System.Data.DataColumn("Desc_Graf_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf_Lin1)
            ' The three graphic text lines start as "" on a new row.
            Me.columnDesc_Graf_Lin1.DefaultValue = CType("",String)
            Me.columnDesc_Graf_Lin2 = New Global.System.Data.DataColumn("Desc_Graf_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf_Lin2)
            Me.columnDesc_Graf_Lin2.DefaultValue = CType("",String)
            Me.columnDesc_Graf_Lin3 = New Global.System.Data.DataColumn("Desc_Graf_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf_Lin3)
            Me.columnDesc_Graf_Lin3.DefaultValue = CType("",String)
            Me.columnCoste_Manual = New Global.System.Data.DataColumn("Coste_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_Manual)
            ' Coste_Manual starts False, so a new row reads False until it is set.
            Me.columnCoste_Manual.DefaultValue = CType(false,Boolean)
            Me.columnImporte_Coste = New Global.System.Data.DataColumn("Importe_Coste", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Coste)
            Me.columnImporte_Coste.DefaultValue = CType(0D,Decimal)
            ' Imp_Aux holds text, not a Decimal, and defaults to "".
            Me.columnImp_Aux = New Global.System.Data.DataColumn("Imp_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aux)
            Me.columnImp_Aux.DefaultValue = CType("",String)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            ' Each discount column from Dto1 to Dto5 starts at 0.
            Me.columnDto1.DefaultValue = CType(0D,Decimal)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnDto2.DefaultValue = CType(0D,Decimal)
            Me.columnDto3 = New Global.System.Data.DataColumn("Dto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3)
            Me.columnDto3.DefaultValue = CType(0D,Decimal)
            Me.columnDto4 = New Global.System.Data.DataColumn("Dto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4)
            Me.columnDto4.DefaultValue = CType(0D,Decimal)
            Me.columnDto5 = New Global.System.Data.DataColumn("Dto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5)
            Me.columnDto5.DefaultValue = CType(0D,Decimal)
        End Sub

        ''' <summary>
        ''' Returns a detached row already filled with the defaults above, with Codigo as DBNull. It
        ''' is not part of the table until AddArticulosRow is called.
        ''' </summary>
        Public Function NewArticulosRow() As ArticulosRow
            Return CType(Me.NewRow,ArticulosRow)
        End Function

        ''' <summary>
        ''' NewRow calls this for every new row, which is what makes every row in this table an
        ''' ArticulosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArticulosRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, so the rows it creates and reads are
        ''' typed as ArticulosRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArticulosRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before
        ''' handlers of ArticulosRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArticulosRowChanged(Me, New ArticulosRowChangeEvent(CType(e.Row,ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed to the row; untyped RowChanging handlers again run
        ''' ahead of the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArticulosRowChanging(Me, New ArticulosRowChangeEvent(CType(e.Row,ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted; e.Action tells the handler which kind of removal
        ''' happened.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArticulosRowDeleted(Me, New ArticulosRowChangeEvent(CType(e.Row,ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a deletion goes through, with the row still carrying its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArticulosRowDeleting(Me, New ArticulosRowChangeEvent(CType(e.Row,ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once, which is the same as calling Delete and then
        ''' AcceptChanges. The row therefore never appears as Deleted in GetChanges. A row that must
        ''' still be seen as Deleted later has to go through Delete on the row instead.
        ''' </summary>
        Public Sub RemoveArticulosRow(ByVal row As ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ArticulosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table is cached at construction, so each property reaches its column field
        ''' without casting Me.Table again.
        ''' </summary>
        Private tableArticulos As ArticulosDataTable

        ''' <summary>
        ''' The builder comes from the table's NewRowFromBuilder, so Me.Table is an
        ''' ArticulosDataTable when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos = CType(Me.Table,ArticulosDataTable)
        End Sub

        ''' <summary>
        ''' Reads the cell and converts it to Decimal. A DBNull value fails that conversion with
        ''' InvalidCastException, which is rethrown as StrongTypingException. Codigo has no default,
        ''' so a fresh row throws here until a code is stored.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing raises the table's change events. On a row already added, setting Codigo
                ' to 1001 fires RowChanging and then RowChanged with action Change.
                Me(Me.tableArticulos.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Check this before reading Codigo: it returns True for a new row whose code has not been
        ''' set yet.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the column allows. Afterwards the Codigo getter throws until a
        ''' value is written again.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableArticulos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion defaults to "", so only SetDescripcionNull or a DBNull value put in by other
        ''' means makes this getter throw.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableArticulos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Departamento reads 0 on a new row; a DBNull makes the getter throw
        ''' StrongTypingException.
        ''' </summary>
        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.DepartamentoColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableArticulos.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Desc_Departamento reads "" on a new row, independent of the Departamento value.
        ''' </summary>
        Public Property Desc_Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Desc_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Departamento' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Desc_DepartamentoColumn) = value
            End Set
        End Property

        Public Function IsDesc_DepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.Desc_DepartamentoColumn)
        End Function

        Public Sub SetDesc_DepartamentoNull()
            Me(Me.tableArticulos.Desc_DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PVP1 reads 0 on a new row, so this getter alone cannot tell an unset price from a price
        ''' of 0.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.PVP1Column) = value
            End Set
        End Property

        Public Function IsPVP1Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.PVP1Column)
        End Function

        Public Sub SetPVP1Null()
            Me(Me.tableArticulos.PVP1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Works the same as PVP1, for the second price column.
        ''' </summary>
        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.PVP2Column) = value
            End Set
        End Property

        Public Function IsPVP2Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.PVP2Column)
        End Function

        Public Sub SetPVP2Null()
            Me(Me.tableArticulos.PVP2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Works the same as PVP1, for the third price column.
        ''' </summary>
        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.PVP3Column) = value
            End Set
        End Property

        Public Function IsPVP3Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.PVP3Column)
        End Function

        Public Sub SetPVP3Null()
            Me(Me.tableArticulos.PVP3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Works the same as PVP1, for the fourth price column.
        ''' </summary>
        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.PVP4Column) = value
            End Set
        End Property

        Public Function IsPVP4Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.PVP4Column)
        End Function

        Public Sub SetPVP4Null()
            Me(Me.tableArticulos.PVP4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Works the same as PVP1, for the fifth and last price column.
        ''' </summary>
        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.PVP5Column) = value
            End Set
        End Property

        Public Function IsPVP5Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.PVP5Column)
        End Function

        Public Sub SetPVP5Null()
            Me(Me.tableArticulos.PVP5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Codigo_Iva reads 0 on a new row; the value is returned as stored, with no lookup against
        ''' any table of IVA codes.
        ''' </summary>
        Public Property Codigo_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Codigo_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Iva' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Codigo_IvaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IvaNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.Codigo_IvaColumn)
        End Function

        Public Sub SetCodigo_IvaNull()
            Me(Me.tableArticulos.Codigo_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Porcen_Iva reads 0 on a new row; it is a stored value, not one computed from Codigo_Iva.
        ''' </summary>
        Public Property Porcen_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Porcen_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Function IsPorcen_IvaNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.Porcen_IvaColumn)
        End Function

        Public Sub SetPorcen_IvaNull()
            Me(Me.tableArticulos.Porcen_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The first of three graphic text lines; a new row reads "".
        ''' </summary>
        Public Property Desc_Graf_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Desc_Graf_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Graf_Lin1' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Desc_Graf_Lin1Column) = value
            End Set
        End Property

        Public Function IsDesc_Graf_Lin1Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Desc_Graf_Lin1Column)
        End Function

        Public Sub SetDesc_Graf_Lin1Null()
            Me(Me.tableArticulos.Desc_Graf_Lin1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The second graphic text line, with the same "" default as the first.
        ''' </summary>
        Public Property Desc_Graf_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Desc_Graf_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Graf_Lin2' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Desc_Graf_Lin2Column) = value
            End Set
        End Property

        Public Function IsDesc_Graf_Lin2Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Desc_Graf_Lin2Column)
        End Function

        Public Sub SetDesc_Graf_Lin2Null()
            Me(Me.tableArticulos.Desc_Graf_Lin2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The third graphic text line, with the same "" default.
        ''' </summary>
        Public Property Desc_Graf_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Desc_Graf_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Graf_Lin3' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Desc_Graf_Lin3Column) = value
            End Set
        End Property

        Public Function IsDesc_Graf_Lin3Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Desc_Graf_Lin3Column)
        End Function

        Public Sub SetDesc_Graf_Lin3Null()
            Me(Me.tableArticulos.Desc_Graf_Lin3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Converts the cell to Boolean. A new row reads False, and DBNull throws as with the other
        ''' columns.
        ''' </summary>
        Public Property Coste_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Coste_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste_Manual' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Coste_ManualColumn) = value
            End Set
        End Property

        Public Function IsCoste_ManualNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.Coste_ManualColumn)
        End Function

        Public Sub SetCoste_ManualNull()
            Me(Me.tableArticulos.Coste_ManualColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Importe_Coste reads 0 on a new row, whatever Coste_Manual holds.
        ''' </summary>
        Public Property Importe_Coste() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Importe_CosteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Coste' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Importe_CosteColumn) = value
            End Set
        End Property

        Public Function IsImporte_CosteNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.Importe_CosteColumn)
        End Function

        Public Sub SetImporte_CosteNull()
            Me(Me.tableArticulos.Importe_CosteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns Imp_Aux as the text stored in the cell; no conversion to a number happens here.
        ''' </summary>
        Public Property Imp_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Imp_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Imp_AuxColumn) = value
            End Set
        End Property

        Public Function IsImp_AuxNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.Imp_AuxColumn)
        End Function

        Public Sub SetImp_AuxNull()
            Me(Me.tableArticulos.Imp_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Dto1 reads 0 on a new row, and Dto2 to Dto5 below behave the same way.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Dto1Column) = value
            End Set
        End Property

        Public Function IsDto1Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Dto1Column)
        End Function

        Public Sub SetDto1Null()
            Me(Me.tableArticulos.Dto1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Second discount column, with a default of 0.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Dto2Column) = value
            End Set
        End Property

        Public Function IsDto2Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Dto2Column)
        End Function

        Public Sub SetDto2Null()
            Me(Me.tableArticulos.Dto2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Third discount column, with a default of 0.
        ''' </summary>
        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Dto3Column) = value
            End Set
        End Property

        Public Function IsDto3Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Dto3Column)
        End Function

        Public Sub SetDto3Null()
            Me(Me.tableArticulos.Dto3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fourth discount column, with a default of 0.
        ''' </summary>
        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Dto4Column) = value
            End Set
        End Property

        Public Function IsDto4Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Dto4Column)
        End Function

        Public Sub SetDto4Null()
            Me(Me.tableArticulos.Dto4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fifth discount column, with a default of 0.
        ''' </summary>
        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Dto5Column) = value
            End Set
        End Property

        Public Function IsDto5Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Dto5Column)
        End Function

        Public Sub SetDto5Null()
            Me(Me.tableArticulos.Dto5Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments that pair the typed row with its DataRowAction. A new instance is built for
    ''' every event raised by the On... overrides.
    ''' </summary>
    Public Class ArticulosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ArticulosRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed in, without checking them.
        ''' </summary>
        Public Sub New(ByVal row As ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArticulosRow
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

    Partial Public Class ArticulosGraficosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticulosGraficosRow)
        ''' <summary>
        ''' Column fields for the graphics table, kept in the order InitClass adds them, which is
        ''' also the parameter order of AddArticulosGraficosRow.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnDepartamento As Global.System.Data.DataColumn
        Private columnDesc_Departamento As Global.System.Data.DataColumn
        Private columnDesc_Graf_Lin1 As Global.System.Data.DataColumn
        Private columnDesc_Graf_Lin2 As Global.System.Data.DataColumn
        Private columnDesc_Graf_Lin3 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Ruta_Grafico is a String column; the table stores the text as given and does no checking
        ''' on it.
        ''' </summary>
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        ''' <summary>
        ''' Modificado is a Boolean column with no default, unlike Coste_Manual in Articulos.
        ''' </summary>
        Private columnModificado As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor: it names the table and creates its nine columns inside an
        ''' initialization bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The set's InitVars finds this table by this exact name.
            Me.TableName = "ArticulosGraficos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and settings of another table without creating columns, so the column
        ''' fields stay Nothing until InitVars runs. The source table must belong to a DataSet,
        ''' because table.DataSet is read in each comparison.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are taken over only when the source differs from
            ' its set; otherwise this table keeps the values of the set it joins.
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
        ''' Column accessors return the cached fields that the row class uses for every read and
        ''' write.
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

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Desc_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Departamento
            End Get
        End Property

        Public ReadOnly Property Desc_Graf_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Graf_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Graf_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf_Lin3
            End Get
        End Property

        ''' <summary>
        ''' The row class reads and writes Ruta_Grafico through this column.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        ''' <summary>
        ''' The row class reads and writes Modificado through this column.
        ''' </summary>
        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows, including rows marked Deleted that have not been accepted yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index to ArticulosGraficosRow; an index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticulosGraficosRow
            Get
                Return CType(Me.Rows(index),ArticulosGraficosRow)
            End Get
        End Property

        ''' <summary>
        ''' This and the next three events fire after the matching untyped DataTable events.
        ''' </summary>
        Public Event ArticulosGraficosRowChanging As ArticulosGraficosRowChangeEventHandler

        Public Event ArticulosGraficosRowChanged As ArticulosGraficosRowChangeEventHandler

        Public Event ArticulosGraficosRowDeleting As ArticulosGraficosRowChangeEventHandler

        Public Event ArticulosGraficosRowDeleted As ArticulosGraficosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewArticulosGraficosRow; a row that already belongs to a table is
        ''' rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddArticulosGraficosRow(ByVal row As ArticulosGraficosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The nine arguments go into ItemArray by
        ''' position, so Codigo lands at index 0, Ruta_Grafico at 7 and Modificado at 8.
        ''' </summary>
        Public Overloads Function AddArticulosGraficosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Departamento As Decimal, ByVal Desc_Departamento As String, ByVal Desc_Graf_Lin1 As String, ByVal Desc_Graf_Lin2 As String, ByVal Desc_Graf_Lin3 As String, ByVal Ruta_Grafico As String, ByVal Modificado As Boolean) As ArticulosGraficosRow
            Dim rowArticulosGraficosRow As ArticulosGraficosRow = CType(Me.NewRow,ArticulosGraficosRow)
            ' No column here has a default, so a Nothing string in this array leaves that cell
            ' DBNull, and reading it through the row property throws.
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Departamento, Desc_Departamento, Desc_Graf_Lin1, Desc_Graf_Lin2, Desc_Graf_Lin3, Ruta_Grafico, Modificado}
            rowArticulosGraficosRow.ItemArray = columnValuesArray
            ' Raises RowChanging and RowChanged with action Add, so the typed events fire before
            ' the row is returned.
            Me.Rows.Add(rowArticulosGraficosRow)
            Return rowArticulosGraficosRow
        End Function

        ''' <summary>
        ''' Makes a schema-only copy and binds the copy's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticulosGraficosDataTable = CType(MyBase.Clone,ArticulosGraficosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this to make an empty table of the same type, so copies stay
        ''' ArticulosGraficosDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticulosGraficosDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the nine column fields by name; a name missing from Columns leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDesc_Departamento = MyBase.Columns("Desc_Departamento")
            Me.columnDesc_Graf_Lin1 = MyBase.Columns("Desc_Graf_Lin1")
            Me.columnDesc_Graf_Lin2 = MyBase.Columns("Desc_Graf_Lin2")
            Me.columnDesc_Graf_Lin3 = MyBase.Columns("Desc_Graf_Lin3")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnModificado = MyBase.Columns("Modificado")
        End Sub

        ''' <summary>
        ''' Creates the nine columns with no DefaultValue on any of them, so every cell of a new row
        ''' is DBNull until it is set, unlike most Articulos columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDesc_Departamento = New Global.System.Data.DataColumn("Desc_Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Departamento)
            Me.columnDesc_Graf_Lin1 = New Global.System.Data.DataColumn("Desc_Graf_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf_Lin1)
            Me.columnDesc_Graf_Lin2 = New Global.System.Data.DataColumn("Desc_Graf_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf_Lin2)
            Me.columnDesc_Graf_Lin3 = New Global.System.Data.DataColumn("Desc_Graf_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf_Lin3)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            ' Modificado has no default, so a row from NewArticulosGraficosRow must have
            ' Modificado set before it is read, or the getter throws.
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every cell DBNull; it joins the table only through
        ''' AddArticulosGraficosRow.
        ''' </summary>
        Public Function NewArticulosGraficosRow() As ArticulosGraficosRow
            Return CType(Me.NewRow,ArticulosGraficosRow)
        End Function

        ''' <summary>
        ''' NewRow calls this for every new row, which makes each row in this table an
        ''' ArticulosGraficosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArticulosGraficosRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArticulosGraficosRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so untyped RowChanged handlers see the change before
        ''' ArticulosGraficosRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArticulosGraficosRowChanged(Me, New ArticulosGraficosRowChangeEvent(CType(e.Row,ArticulosGraficosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed, untyped handlers first.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArticulosGraficosRowChanging(Me, New ArticulosGraficosRowChangeEvent(CType(e.Row,ArticulosGraficosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row has been deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArticulosGraficosRowDeleted(Me, New ArticulosGraficosRowChangeEvent(CType(e.Row,ArticulosGraficosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a row is deleted, while it still carries its values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArticulosGraficosRowDeleting(Me, New ArticulosGraficosRowChangeEvent(CType(e.Row,ArticulosGraficosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row at once, the same as Delete followed by AcceptChanges, so no Deleted row
        ''' is left behind for GetChanges.
        ''' </summary>
        Public Sub RemoveArticulosGraficosRow(ByVal row As ArticulosGraficosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ArticulosGraficosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table is cached at construction so each property reaches its column field
        ''' directly.
        ''' </summary>
        Private tableArticulosGraficos As ArticulosGraficosDataTable

        ''' <summary>
        ''' The builder comes from this table's NewRowFromBuilder, so Me.Table is an
        ''' ArticulosGraficosDataTable when it is cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulosGraficos = CType(Me.Table,ArticulosGraficosDataTable)
        End Sub

        ''' <summary>
        ''' Every column in this table starts as DBNull, so Codigo throws StrongTypingException on a
        ''' fresh row until it is set; check IsCodigoNull first.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing raises RowChanging and RowChanged on a row that is already in the table.
                Me(Me.tableArticulosGraficos.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableArticulosGraficos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion has no default here, unlike in Articulos, so it throws on a fresh row until
        ''' it is set.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableArticulosGraficos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Departamento throws on a fresh row until it is set, since the column has no default of 0
        ''' as it does in Articulos.
        ''' </summary>
        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.DepartamentoColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableArticulosGraficos.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Desc_Departamento throws on a fresh row until it is set.
        ''' </summary>
        Public Property Desc_Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.Desc_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Departamento' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.Desc_DepartamentoColumn) = value
            End Set
        End Property

        Public Function IsDesc_DepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.Desc_DepartamentoColumn)
        End Function

        Public Sub SetDesc_DepartamentoNull()
            Me(Me.tableArticulosGraficos.Desc_DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The three graphic text lines here start as DBNull, not "".
        ''' </summary>
        Public Property Desc_Graf_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.Desc_Graf_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Graf_Lin1' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.Desc_Graf_Lin1Column) = value
            End Set
        End Property

        Public Function IsDesc_Graf_Lin1Null() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.Desc_Graf_Lin1Column)
        End Function

        Public Sub SetDesc_Graf_Lin1Null()
            Me(Me.tableArticulosGraficos.Desc_Graf_Lin1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The second graphic text line, DBNull until it is set.
        ''' </summary>
        Public Property Desc_Graf_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.Desc_Graf_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Graf_Lin2' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.Desc_Graf_Lin2Column) = value
            End Set
        End Property

        Public Function IsDesc_Graf_Lin2Null() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.Desc_Graf_Lin2Column)
        End Function

        Public Sub SetDesc_Graf_Lin2Null()
            Me(Me.tableArticulosGraficos.Desc_Graf_Lin2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The third graphic text line, DBNull until it is set.
        ''' </summary>
        Public Property Desc_Graf_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.Desc_Graf_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Graf_Lin3' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.Desc_Graf_Lin3Column) = value
            End Set
        End Property

        Public Function IsDesc_Graf_Lin3Null() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.Desc_Graf_Lin3Column)
        End Function

        Public Sub SetDesc_Graf_Lin3Null()
            Me(Me.tableArticulosGraficos.Desc_Graf_Lin3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the stored path text as it is; DBNull makes it throw.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosGraficos.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Function IsRuta_GraficoNull() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.Ruta_GraficoColumn)
        End Function

        Public Sub SetRuta_GraficoNull()
            Me(Me.tableArticulosGraficos.Ruta_GraficoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Converts the cell to Boolean. On a fresh row the cell is DBNull, so this getter throws
        ''' until Modificado is given True or False.
        ''' </summary>
        Public Property Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulosGraficos.ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'ArticulosGraficos' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting Modificado raises the row change events just like any other column
                ' write.
                Me(Me.tableArticulosGraficos.ModificadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True on a fresh row, which tells the caller that Modificado has never been set.
        ''' </summary>
        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tableArticulosGraficos.ModificadoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; after this, reading Modificado throws again.
        ''' </summary>
        Public Sub SetModificadoNull()
            Me(Me.tableArticulosGraficos.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments that pair an ArticulosGraficosRow with its DataRowAction, built fresh for
    ''' each event.
    ''' </summary>
    Public Class ArticulosGraficosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ArticulosGraficosRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed in, without checking them.
        ''' </summary>
        Public Sub New(ByVal row As ArticulosGraficosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArticulosGraficosRow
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
