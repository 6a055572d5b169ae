Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPedidosProgramados that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPedidosProgramados
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the header table, set by InitClass on construction and looked up again by
    ''' name in InitVars, so it must name a table inside this dataset's Tables collection.
    ''' </summary>
    Private tablePedidosProgramadosVenta_Cabecera As PedidosProgramadosVenta_CabeceraDataTable

    ''' <summary>
    ''' Links each header row to its lines through the Serie and Num_Pedido pair; held in a field so
    ''' InitVars can rebind it by name after a clone.
    ''' </summary>
    Private relationFK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera As Global.System.Data.DataRelation
    ''' <summary>
    ''' Typed reference to the lines table, maintained the same way as the header field.
    ''' </summary>
    Private tablePedidosProgramadosVenta_Lineas As PedidosProgramadosVenta_LineasDataTable

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the tables and the relation are added as one
        ' initialization step.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable False keeps the table out of property grids, and Content tells the designer to
    ''' serialize what the table holds rather than replace the reference; the getter only returns
    ''' the field.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosProgramadosVenta_Cabecera() As PedidosProgramadosVenta_CabeceraDataTable
        Get
            Return Me.tablePedidosProgramadosVenta_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the header property; it returns Nothing only if InitVars found no table of
    ''' this name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosProgramadosVenta_Lineas() As PedidosProgramadosVenta_LineasDataTable
        Get
            Return Me.tablePedidosProgramadosVenta_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Copies the structure, not the rows, then repairs the typed fields of the copy.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPedidosProgramados = CType(MyBase.Clone,DsPedidosProgramados)
        ' The copy's fields may still point at tables that the base Clone replaced, so InitVars
        ' finds the tables now in its Tables collection by name and rebinds their column fields
        ' too.
        cln.InitVars
        ' Copied explicitly so the clone includes or omits its schema in the same way this
        ' instance does when it is serialized.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Default overload: rebinds both the dataset's own fields and each table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Indexing Tables with a name that is absent yields Nothing, which is stored and then skipped
    ''' by the null checks; a table of that name that is not this typed class makes CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePedidosProgramadosVenta_Cabecera = CType(MyBase.Tables("PedidosProgramadosVenta_Cabecera"),PedidosProgramadosVenta_CabeceraDataTable)
        ' With initTable False only the dataset-level fields change, and each table keeps its
        ' column fields as they were.
        If (initTable = true) Then
            If (Not (Me.tablePedidosProgramadosVenta_Cabecera) Is Nothing) Then
                Me.tablePedidosProgramadosVenta_Cabecera.InitVars
            End If
        End If
        Me.tablePedidosProgramadosVenta_Lineas = CType(MyBase.Tables("PedidosProgramadosVenta_Lineas"),PedidosProgramadosVenta_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidosProgramadosVenta_Lineas) Is Nothing) Then
                Me.tablePedidosProgramadosVenta_Lineas.InitVars
            End If
        End If
        ' Looked up under the exact name InitClass gave the relation; if a clone or load left no
        ' relation by that name, the field becomes Nothing.
        Me.relationFK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera = Me.Relations("FK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera")
    End Sub

    Private Sub InitClass()
        ' Name, prefix and namespace set the element names and namespace used when the dataset is
        ' written as XML.
        Me.DataSetName = "DsPedidosProgramados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPedidosProgramados.xsd"
        ' With constraints enforced, each table's primary key is checked on every add or key
        ' change; the relation below adds no constraints, so nothing is checked between the two
        ' tables.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form of the dataset carry its full schema along with
        ' the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePedidosProgramadosVenta_Cabecera = New PedidosProgramadosVenta_CabeceraDataTable()
        ' Both tables must be in Tables before the relation is added, because Relations.Add
        ' rejects columns whose tables are not in this dataset.
        MyBase.Tables.Add(Me.tablePedidosProgramadosVenta_Cabecera)
        Me.tablePedidosProgramadosVenta_Lineas = New PedidosProgramadosVenta_LineasDataTable()
        MyBase.Tables.Add(Me.tablePedidosProgramadosVenta_Lineas)
        ' Parent and child columns pair by position: header Serie with lines Serie, header
        ' Num_Pedido with lines Num_Pedido, each pair String or Decimal on both sides. A header
        ' row with Serie "A" and Num_Pedido 5 has as children every line holding "A" and 5. The
        ' final False creates no unique or foreign key constraint, so lines whose pair matches no
        ' header are still accepted, and no change to a header cascades to its lines.
        Me.relationFK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera = New Global.System.Data.DataRelation("FK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera", New Global.System.Data.DataColumn() {Me.tablePedidosProgramadosVenta_Cabecera.SerieColumn, Me.tablePedidosProgramadosVenta_Cabecera.Num_PedidoColumn}, New Global.System.Data.DataColumn() {Me.tablePedidosProgramadosVenta_Lineas.SerieColumn, Me.tablePedidosProgramadosVenta_Lineas.Num_PedidoColumn}, false)
        ' Added under the same name that InitVars later looks up, so renaming it in one place and
        ' not the other leaves the field Nothing after a clone.
        Me.Relations.Add(Me.relationFK_PedidosProgramadosVenta_Lineas_PedidosProgramadosVenta_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for the four header row events; the argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub PedidosProgramadosVenta_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosProgramadosVenta_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Same handler shape for the four events of the lines table.
    ''' </summary>
    Public Delegate Sub PedidosProgramadosVenta_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosProgramadosVenta_LineasRowChangeEvent)

    Partial Public Class PedidosProgramadosVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosProgramadosVenta_CabeceraRow)
        ''' <summary>
        ''' Column fields are created by InitClass for a new table and reassigned by InitVars after
        ''' cloning; every typed accessor and row property reads them, so a field left Nothing
        ''' breaks those members.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        ''' <summary>
        ''' Decimal, paired with Serie as the table's primary key and as the parent side of the
        ''' relation.
        ''' </summary>
        Private columnNum_Pedido As Global.System.Data.DataColumn
        ''' <summary>
        ''' Decimal and outside any key, so many header rows may share one value.
        ''' </summary>
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        Private columnForma_Pago As Global.System.Data.DataColumn
        ''' <summary>
        ''' Cod_Iva1 through Impor_Rec1 form the first of five groups of six Decimal columns; the
        ''' same six names repeat with suffixes 2 to 5 below.
        ''' </summary>
        Private columnCod_Iva1 As Global.System.Data.DataColumn
        Private columnPorcen_Iva1 As Global.System.Data.DataColumn
        Private columnPorcen_Rec1 As Global.System.Data.DataColumn
        Private columnBase1 As Global.System.Data.DataColumn
        Private columnImpor_Iva1 As Global.System.Data.DataColumn
        Private columnImpor_Rec1 As Global.System.Data.DataColumn
        Private columnCod_Iva2 As Global.System.Data.DataColumn
        Private columnPorcen_Iva2 As Global.System.Data.DataColumn
        Private columnPorcen_Rec2 As Global.System.Data.DataColumn
        Private columnBase2 As Global.System.Data.DataColumn
        Private columnImpor_Iva2 As Global.System.Data.DataColumn
        Private columnImpor_Rec2 As Global.System.Data.DataColumn
        Private columnCod_Iva3 As Global.System.Data.DataColumn
        Private columnPorcen_Iva3 As Global.System.Data.DataColumn
        Private columnPorcen_Rec3 As Global.System.Data.DataColumn
        Private columnBase3 As Global.System.Data.DataColumn
        Private columnImpor_Iva3 As Global.System.Data.DataColumn
        Private columnImpor_Rec3 As Global.System.Data.DataColumn
        Private columnCod_Iva4 As Global.System.Data.DataColumn
        Private columnPorcen_Iva4 As Global.System.Data.DataColumn
        Private columnPorcen_Rec4 As Global.System.Data.DataColumn
        Private columnBase4 As Global.System.Data.DataColumn
        Private columnImpor_Iva4 As Global.System.Data.DataColumn
        Private columnImpor_Rec4 As Global.System.Data.DataColumn
        Private columnCod_Iva5 As Global.System.Data.DataColumn
        Private columnPorcen_Iva5 As Global.System.Data.DataColumn
        Private columnPorcen_Rec5 As Global.System.Data.DataColumn
        Private columnBase5 As Global.System.Data.DataColumn
        Private columnImpor_Iva5 As Global.System.Data.DataColumn
        Private columnImpor_Rec5 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Four Decimal columns that follow the five groups; they are created without an
        ''' expression, so they hold stored values and are never computed from the group columns.
        ''' </summary>
        Private columnTotal_Bases As Global.System.Data.DataColumn
        Private columnTotal_Ivas As Global.System.Data.DataColumn
        Private columnTotal_Rec As Global.System.Data.DataColumn
        Private columnTotal_Pedido As Global.System.Data.DataColumn
        ''' <summary>
        ''' Decimal, unlike the String address columns for Delegacion that follow.
        ''' </summary>
        Private columnDelegacion As Global.System.Data.DataColumn
        ''' <summary>
        ''' First of six String columns for the client, ending with Provincia_Cliente.
        ''' </summary>
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        Private columnDireccion1_Cliente As Global.System.Data.DataColumn
        Private columnDireccion2_Cliente As Global.System.Data.DataColumn
        Private columnCP_Cliente As Global.System.Data.DataColumn
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        Private columnProvincia_Cliente As Global.System.Data.DataColumn
        ''' <summary>
        ''' First of seven String columns for Delegacion, one more than the client block because of
        ''' EMail_Delegacion.
        ''' </summary>
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        Private columnDireccion1_Delegacion As Global.System.Data.DataColumn
        Private columnDireccion2_Delegacion As Global.System.Data.DataColumn
        Private columnCP_Delegacion As Global.System.Data.DataColumn
        Private columnPoblacion_Delegacion As Global.System.Data.DataColumn
        Private columnProvincia_Delegacion As Global.System.Data.DataColumn
        Private columnEMail_Delegacion As Global.System.Data.DataColumn
        Private columnPedido_Desactivado As Global.System.Data.DataColumn
        Private columnLunes As Global.System.Data.DataColumn
        Private columnMartes As Global.System.Data.DataColumn
        Private columnMiercoles As Global.System.Data.DataColumn
        Private columnJueves As Global.System.Data.DataColumn
        Private columnViernes As Global.System.Data.DataColumn
        Private columnSabado As Global.System.Data.DataColumn
        Private columnDomingo As Global.System.Data.DataColumn
        Private columnTodos_Los_Dias As Global.System.Data.DataColumn
        ''' <summary>
        ''' Decimal, paired with the String Nombre_Representante that closes the 63-column list.
        ''' </summary>
        Private columnRepresentante As Global.System.Data.DataColumn
        Private columnNombre_Representante As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is what the dataset's InitVars searches for, so changing it here without
        ''' changing that lookup leaves the dataset's field Nothing after a clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidosProgramadosVenta_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table but builds no columns, so until InitVars
        ''' runs every column accessor returns Nothing; table.DataSet must not be Nothing, because
        ''' its settings are read for comparison.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only where the source differs from its dataset, so a table
            ' that inherited its dataset's value goes on inheriting instead of having it pinned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by the culture names ToString returns, for example en-US
            ' against es-ES.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Index 0 in column order and the only String in the key; first member of Constraint1 and
        ''' of the relation's parent side.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Index 1, Decimal; completes the two-column primary key, so rows ("A", 5) and ("A", 6)
        ''' coexist but a second ("A", 5) is rejected.
        ''' </summary>
        Public ReadOnly Property Num_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Pedido
            End Get
        End Property

        ''' <summary>
        ''' Index 2, Decimal; not part of any key or relation.
        ''' </summary>
        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 3, Decimal; the last column before the five repeated groups.
        ''' </summary>
        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        ''' <summary>
        ''' Index 4, Decimal; first column of group 1, whose six columns occupy indexes 4 to 9.
        ''' </summary>
        Public ReadOnly Property Cod_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva1
            End Get
        End Property

        ''' <summary>
        ''' Index 5, Decimal; second position in group 1.
        ''' </summary>
        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        ''' <summary>
        ''' Index 6, Decimal; third position in group 1.
        ''' </summary>
        Public ReadOnly Property Porcen_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec1
            End Get
        End Property

        ''' <summary>
        ''' Index 7, Decimal; fourth position in group 1.
        ''' </summary>
        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        ''' <summary>
        ''' Index 8, Decimal; fifth position in group 1.
        ''' </summary>
        Public ReadOnly Property Impor_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva1
            End Get
        End Property

        ''' <summary>
        ''' Index 9, Decimal; last of group 1, so group 2 starts at index 10.
        ''' </summary>
        Public ReadOnly Property Impor_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec1
            End Get
        End Property

        ''' <summary>
        ''' Index 10, Decimal; group n starts at 4 + 6 × (n − 1), here 4 + 6 × 1 = 10.
        ''' </summary>
        Public ReadOnly Property Cod_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva2
            End Get
        End Property

        ''' <summary>
        ''' Index 11, Decimal; second position in group 2.
        ''' </summary>
        Public ReadOnly Property Porcen_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva2
            End Get
        End Property

        ''' <summary>
        ''' Index 12, Decimal; third position in group 2.
        ''' </summary>
        Public ReadOnly Property Porcen_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec2
            End Get
        End Property

        ''' <summary>
        ''' Index 13, Decimal; fourth position in group 2.
        ''' </summary>
        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        ''' <summary>
        ''' Index 14, Decimal; fifth position in group 2.
        ''' </summary>
        Public ReadOnly Property Impor_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva2
            End Get
        End Property

        ''' <summary>
        ''' Index 15, Decimal; last of group 2.
        ''' </summary>
        Public ReadOnly Property Impor_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec2
            End Get
        End Property

        ''' <summary>
        ''' Index 16, Decimal; start of group 3, since 4 + 6 × 2 = 16.
        ''' </summary>
        Public ReadOnly Property Cod_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva3
            End Get
        End Property

        ''' <summary>
        ''' Index 17, Decimal; second position in group 3.
        ''' </summary>
        Public ReadOnly Property Porcen_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva3
            End Get
        End Property

        ''' <summary>
        ''' Index 18, Decimal; third position in group 3.
        ''' </summary>
        Public ReadOnly Property Porcen_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec3
            End Get
        End Property

        ''' <summary>
        ''' Index 19, Decimal; fourth position in group 3.
        ''' </summary>
        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        ''' <summary>
        ''' Index 20, Decimal; fifth position in group 3.
        ''' </summary>
        Public ReadOnly Property Impor_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva3
            End Get
        End Property

        ''' <summary>
        ''' Index 21, Decimal; last of group 3.
        ''' </summary>
        Public ReadOnly Property Impor_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec3
            End Get
        End Property

        ''' <summary>
        ''' Index 22, Decimal; start of group 4, since 4 + 6 × 3 = 22.
        ''' </summary>
        Public ReadOnly Property Cod_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva4
            End Get
        End Property

        ''' <summary>
        ''' Index 23, Decimal; second position in group 4.
        ''' </summary>
        Public ReadOnly Property Porcen_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva4
            End Get
        End Property

        ''' <summary>
        ''' Index 24, Decimal; third position in group 4.
        ''' </summary>
        Public ReadOnly Property Porcen_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec4
            End Get
        End Property

        ''' <summary>
        ''' Index 25, Decimal; fourth position in group 4.
        ''' </summary>
        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        ''' <summary>
        ''' Index 26, Decimal; fifth position in group 4.
        ''' </summary>
        Public ReadOnly Property Impor_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva4
            End Get
        End Property

        ''' <summary>
        ''' Index 27, Decimal; last of group 4.
        ''' </summary>
        Public ReadOnly Property Impor_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec4
            End Get
        End Property

        ''' <summary>
        ''' Index 28, Decimal; start of group 5, since 4 + 6 × 4 = 28.
        ''' </summary>
        Public ReadOnly Property Cod_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva5
            End Get
        End Property

        ''' <summary>
        ''' Index 29, Decimal; second position in group 5.
        ''' </summary>
        Public ReadOnly Property Porcen_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva5
            End Get
        End Property

        ''' <summary>
        ''' Index 30, Decimal; third position in group 5.
        ''' </summary>
        Public ReadOnly Property Porcen_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec5
            End Get
        End Property

        ''' <summary>
        ''' Index 31, Decimal; fourth position in group 5.
        ''' </summary>
        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        ''' <summary>
        ''' Index 32, Decimal; fifth position in group 5.
        ''' </summary>
        Public ReadOnly Property Impor_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva5
            End Get
        End Property

        ''' <summary>
        ''' Index 33, Decimal; last of group 5 and of all the repeated columns.
        ''' </summary>
        Public ReadOnly Property Impor_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec5
            End Get
        End Property

        ''' <summary>
        ''' Index 34, Decimal; first column after the groups end at 33, holding a stored value, not
        ''' a sum.
        ''' </summary>
        Public ReadOnly Property Total_BasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bases
            End Get
        End Property

        ''' <summary>
        ''' Index 35, Decimal; stored as given, with no expression linking it to the group columns.
        ''' </summary>
        Public ReadOnly Property Total_IvasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ivas
            End Get
        End Property

        ''' <summary>
        ''' Index 36, Decimal; stored as given, like the other totals.
        ''' </summary>
        Public ReadOnly Property Total_RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Rec
            End Get
        End Property

        ''' <summary>
        ''' Index 37, Decimal; the last of the four totals.
        ''' </summary>
        Public ReadOnly Property Total_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Pedido
            End Get
        End Property

        ''' <summary>
        ''' Index 38, Decimal; the only numeric column among the Delegacion fields.
        ''' </summary>
        Public ReadOnly Property DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 39, String; first of the six client text columns at 39 to 44.
        ''' </summary>
        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 40, String.
        ''' </summary>
        Public ReadOnly Property Direccion1_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 41, String.
        ''' </summary>
        Public ReadOnly Property Direccion2_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 42, String, so a value keeps any leading zeros it was given.
        ''' </summary>
        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 43, String.
        ''' </summary>
        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 44, String; last of the client block.
        ''' </summary>
        Public ReadOnly Property Provincia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Index 45, String; first of the seven Delegacion text columns at 45 to 51.
        ''' </summary>
        Public ReadOnly Property Nombre_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 46, String.
        ''' </summary>
        Public ReadOnly Property Direccion1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 47, String.
        ''' </summary>
        Public ReadOnly Property Direccion2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 48, String, stored as text like CP_Cliente.
        ''' </summary>
        Public ReadOnly Property CP_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 49, String.
        ''' </summary>
        Public ReadOnly Property Poblacion_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 50, String.
        ''' </summary>
        Public ReadOnly Property Provincia_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 51, String; last of the Delegacion block.
        ''' </summary>
        Public ReadOnly Property EMail_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Index 52, Boolean; first of the nine Boolean columns at 52 to 60.
        ''' </summary>
        Public ReadOnly Property Pedido_DesactivadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedido_Desactivado
            End Get
        End Property

        ''' <summary>
        ''' Index 53, Boolean; first of the seven weekday flags at 53 to 59.
        ''' </summary>
        Public ReadOnly Property LunesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunes
            End Get
        End Property

        ''' <summary>
        ''' Index 54, Boolean.
        ''' </summary>
        Public ReadOnly Property MartesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMartes
            End Get
        End Property

        ''' <summary>
        ''' Index 55, Boolean.
        ''' </summary>
        Public ReadOnly Property MiercolesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiercoles
            End Get
        End Property

        ''' <summary>
        ''' Index 56, Boolean.
        ''' </summary>
        Public ReadOnly Property JuevesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJueves
            End Get
        End Property

        ''' <summary>
        ''' Index 57, Boolean.
        ''' </summary>
        Public ReadOnly Property ViernesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViernes
            End Get
        End Property

        ''' <summary>
        ''' Index 58, Boolean.
        ''' </summary>
        Public ReadOnly Property SabadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSabado
            End Get
        End Property

        ''' <summary>
        ''' Index 59, Boolean; last weekday flag.
        ''' </summary>
        Public ReadOnly Property DomingoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingo
            End Get
        End Property

        ''' <summary>
        ''' Index 60, Boolean; stored on its own, and nothing here ties it to the seven weekday
        ''' flags.
        ''' </summary>
        Public ReadOnly Property Todos_Los_DiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodos_Los_Dias
            End Get
        End Property

        ''' <summary>
        ''' Index 61, Decimal; a column of the same name exists in the lines table, but no relation
        ''' links the two.
        ''' </summary>
        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        ''' <summary>
        ''' Index 62, String; the last column, so ItemArray for this table has 63 entries.
        ''' </summary>
        Public ReadOnly Property Nombre_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Representante
            End Get
        End Property

        ''' <summary>
        ''' Browsable False hides it from property grids; it counts every row in Rows, including
        ''' rows marked Deleted whose deletion has not yet been accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based; an index at or past Count makes Rows throw IndexOutOfRangeException, and the
        ''' cast holds because every row of this table is built by NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosProgramadosVenta_CabeceraRow
            Get
                Return CType(Me.Rows(index),PedidosProgramadosVenta_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the untyped RowChanging event; an exception from a handler
        ''' propagates to the code that made the change.
        ''' </summary>
        Public Event PedidosProgramadosVenta_CabeceraRowChanging As PedidosProgramadosVenta_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged once the change is in the row, after the untyped RowChanged
        ''' event.
        ''' </summary>
        Public Event PedidosProgramadosVenta_CabeceraRowChanged As PedidosProgramadosVenta_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised while a row is being deleted, before its state becomes Deleted, so handlers can
        ''' still read its values.
        ''' </summary>
        Public Event PedidosProgramadosVenta_CabeceraRowDeleting As PedidosProgramadosVenta_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised once the row is Deleted; the typed properties read the current version and so
        ''' throw if a handler reads them.
        ''' </summary>
        Public Event PedidosProgramadosVenta_CabeceraRowDeleted As PedidosProgramadosVenta_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and not be in the table already; a duplicate
        ''' Serie and Num_Pedido pair throws ConstraintException because constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddPedidosProgramadosVenta_CabeceraRow(ByVal row As PedidosProgramadosVenta_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from positional values copied into ItemArray in the order InitClass created
        ''' the columns, so Serie lands at index 0 and Nombre_Representante at index 62; no
        ''' parameter can carry DBNull for a Decimal or Boolean column.
        ''' </summary>
        Public Overloads Function AddPedidosProgramadosVenta_CabeceraRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Pedido As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Pedido_Desactivado As Boolean,  _
                    ByVal Lunes As Boolean,  _
                    ByVal Martes As Boolean,  _
                    ByVal Miercoles As Boolean,  _
                    ByVal Jueves As Boolean,  _
                    ByVal Viernes As Boolean,  _
                    ByVal Sabado As Boolean,  _
                    ByVal Domingo As Boolean,  _
                    ByVal Todos_Los_Dias As Boolean,  _
                    ByVal Representante As Decimal,  _
                    ByVal Nombre_Representante As String) As PedidosProgramadosVenta_CabeceraRow
            ' NewRow returns a detached row made by NewRowFromBuilder, which is why this cast
            ' succeeds.
            Dim rowPedidosProgramadosVenta_CabeceraRow As PedidosProgramadosVenta_CabeceraRow = CType(Me.NewRow,PedidosProgramadosVenta_CabeceraRow)
            ' Sixty-three values in column order; reordering the columns in InitClass without
            ' reordering this array would write each value into the wrong column, or fail where a
            ' value cannot convert, such as text into a Decimal column.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Pedido, Codigo_Cliente, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_Iva4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Total_Pedido, Delegacion, Nombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Pedido_Desactivado, Lunes, Martes, Miercoles, Jueves, Viernes, Sabado, Domingo, Todos_Los_Dias, Representante, Nombre_Representante}
            ' ItemArray converts each value to its column's type; a value that cannot convert
            ' throws before the row reaches the table.
            rowPedidosProgramadosVenta_CabeceraRow.ItemArray = columnValuesArray
            ' Adding checks the primary key, so a second call with the same Serie and Num_Pedido
            ' throws and the new row is not added.
            Me.Rows.Add(rowPedidosProgramadosVenta_CabeceraRow)
            ' Returns the row now in the table, so the caller can keep editing it.
            Return rowPedidosProgramadosVenta_CabeceraRow
        End Function

        ''' <summary>
        ''' Copies the structure, not the rows. The base Clone builds the copy through
        ''' CreateInstance, whose constructor already made its own columns, so InitVars rebinds the
        ''' copy's fields by name to the columns it finally holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosProgramadosVenta_CabeceraDataTable = CType(MyBase.Clone,PedidosProgramadosVenta_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create copies as this typed class, so Clone yields a
        ''' PedidosProgramadosVenta_CabeceraDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosProgramadosVenta_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Finds every column by name; a missing name leaves its field Nothing, so the matching
        ''' accessor returns Nothing and the row property that uses it throws.
        ''' </summary>
        Friend Sub InitVars()
            ' Each name here must match the name given in InitClass, or the field will not be
            ' rebound after a clone.
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Pedido = MyBase.Columns("Num_Pedido")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnCod_Iva1 = MyBase.Columns("Cod_Iva1")
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnPorcen_Rec1 = MyBase.Columns("Porcen_Rec1")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnImpor_Iva1 = MyBase.Columns("Impor_Iva1")
            Me.columnImpor_Rec1 = MyBase.Columns("Impor_Rec1")
            Me.columnCod_Iva2 = MyBase.Columns("Cod_Iva2")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnPorcen_Rec2 = MyBase.Columns("Porcen_Rec2")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnImpor_Iva2 = MyBase.Columns("Impor_Iva2")
            Me.columnImpor_Rec2 = MyBase.Columns("Impor_Rec2")
            Me.columnCod_Iva3 = MyBase.Columns("Cod_Iva3")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnPorcen_Rec3 = MyBase.Columns("Porcen_Rec3")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnImpor_Iva3 = MyBase.Columns("Impor_Iva3")
            Me.columnImpor_Rec3 = MyBase.Columns("Impor_Rec3")
            Me.columnCod_Iva4 = MyBase.Columns("Cod_Iva4")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnPorcen_Rec4 = MyBase.Columns("Porcen_Rec4")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnImpor_Iva4 = MyBase.Columns("Impor_Iva4")
            Me.columnImpor_Rec4 = MyBase.Columns("Impor_Rec4")
            Me.columnCod_Iva5 = MyBase.Columns("Cod_Iva5")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnPorcen_Rec5 = MyBase.Columns("Porcen_Rec5")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImpor_Iva5 = MyBase.Columns("Impor_Iva5")
            Me.columnImpor_Rec5 = MyBase.Columns("Impor_Rec5")
            Me.columnTotal_Bases = MyBase.Columns("Total_Bases")
            Me.columnTotal_Ivas = MyBase.Columns("Total_Ivas")
            Me.columnTotal_Rec = MyBase.Columns("Total_Rec")
            Me.columnTotal_Pedido = MyBase.Columns("Total_Pedido")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnDireccion1_Cliente = MyBase.Columns("Direccion1_Cliente")
            Me.columnDireccion2_Cliente = MyBase.Columns("Direccion2_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnDireccion1_Delegacion = MyBase.Columns("Direccion1_Delegacion")
            Me.columnDireccion2_Delegacion = MyBase.Columns("Direccion2_Delegacion")
            Me.columnCP_Delegacion = MyBase.Columns("CP_Delegacion")
            Me.columnPoblacion_Delegacion = MyBase.Columns("Poblacion_Delegacion")
            Me.columnProvincia_Delegacion = MyBase.Columns("Provincia_Delegacion")
            Me.columnEMail_Delegacion = MyBase.Columns("EMail_Delegacion")
            Me.columnPedido_Desactivado = MyBase.Columns("Pedido_Desactivado")
            Me.columnLunes = MyBase.Columns("Lunes")
            Me.columnMartes = MyBase.Columns("Martes")
            Me.columnMiercoles = MyBase.Columns("Miercoles")
            Me.columnJueves = MyBase.Columns("Jueves")
            Me.columnViernes = MyBase.Columns("Viernes")
            Me.columnSabado = MyBase.Columns("Sabado")
            Me.columnDomingo = MyBase.Columns("Domingo")
            Me.columnTodos_Los_Dias = MyBase.Columns("Todos_Los_Dias")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
        End Sub

        ''' <summary>
        ''' Creates the 63 columns in the fixed order that ItemArray, the positional Add overload
        ''' and the index numbers on the accessors rely on, then declares the key.
        ''' </summary>
        Private Sub InitClass()
            ' No expression, default value or AllowDBNull setting is given, so each column starts
            ' as DBNull in a new row and is stored as an XML element.
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Pedido = New Global.System.Data.DataColumn("Num_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Pedido)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnCod_Iva1 = New Global.System.Data.DataColumn("Cod_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva1)
            Me.columnPorcen_Iva1 = New Global.System.Data.DataColumn("Porcen_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva1)
            Me.columnPorcen_Rec1 = New Global.System.Data.DataColumn("Porcen_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec1)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnImpor_Iva1 = New Global.System.Data.DataColumn("Impor_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva1)
            Me.columnImpor_Rec1 = New Global.System.Data.DataColumn("Impor_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec1)
            Me.columnCod_Iva2 = New Global.System.Data.DataColumn("Cod_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva2)
            Me.columnPorcen_Iva2 = New Global.System.Data.DataColumn("Porcen_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva2)
            Me.columnPorcen_Rec2 = New Global.System.Data.DataColumn("Porcen_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec2)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnImpor_Iva2 = New Global.System.Data.DataColumn("Impor_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva2)
            Me.columnImpor_Rec2 = New Global.System.Data.DataColumn("Impor_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec2)
            Me.columnCod_Iva3 = New Global.System.Data.DataColumn("Cod_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva3)
            Me.columnPorcen_Iva3 = New Global.System.Data.DataColumn("Porcen_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva3)
            Me.columnPorcen_Rec3 = New Global.System.Data.DataColumn("Porcen_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec3)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnImpor_Iva3 = New Global.System.Data.DataColumn("Impor_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva3)
            Me.columnImpor_Rec3 = New Global.System.Data.DataColumn("Impor_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec3)
            Me.columnCod_Iva4 = New Global.System.Data.DataColumn("Cod_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva4)
            Me.columnPorcen_Iva4 = New Global.System.Data.DataColumn("Porcen_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva4)
            Me.columnPorcen_Rec4 = New Global.System.Data.DataColumn("Porcen_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec4)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnImpor_Iva4 = New Global.System.Data.DataColumn("Impor_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva4)
            Me.columnImpor_Rec4 = New Global.System.Data.DataColumn("Impor_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec4)
            Me.columnCod_Iva5 = New Global.System.Data.DataColumn("Cod_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva5)
            Me.columnPorcen_Iva5 = New Global.System.Data.DataColumn("Porcen_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva5)
            Me.columnPorcen_Rec5 = New Global.System.Data.DataColumn("Porcen_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec5)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnImpor_Iva5 = New Global.System.Data.DataColumn("Impor_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva5)
            Me.columnImpor_Rec5 = New Global.System.Data.DataColumn("Impor_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec5)
            Me.columnTotal_Bases = New Global.System.Data.DataColumn("Total_Bases", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bases)
            Me.columnTotal_Ivas = New Global.System.Data.DataColumn("Total_Ivas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ivas)
            Me.columnTotal_Rec = New Global.System.Data.DataColumn("Total_Rec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Rec)
            Me.columnTotal_Pedido = New Global.System.Data.DataColumn("Total_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Pedido)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnDireccion1_Cliente = New Global.System.Data.DataColumn("Direccion1_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Cliente)
            Me.columnDireccion2_Cliente = New Global.System.Data.DataColumn("Direccion2_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnProvincia_Cliente = New Global.System.Data.DataColumn("Provincia_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Cliente)
            Me.columnNombre_Delegacion = New Global.System.Data.DataColumn("Nombre_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Delegacion)
            Me.columnDireccion1_Delegacion = New Global.System.Data.DataColumn("Direccion1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Delegacion)
            Me.columnDireccion2_Delegacion = New Global.System.Data.DataColumn("Direccion2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Delegacion)
            Me.columnCP_Delegacion = New Global.System.Data.DataColumn("CP_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Delegacion)
            Me.columnPoblacion_Delegacion = New Global.System.Data.DataColumn("Poblacion_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Delegacion)
            Me.columnProvincia_Delegacion = New Global.System.Data.DataColumn("Provincia_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Delegacion)
            Me.columnEMail_Delegacion = New Global.System.Data.DataColumn("EMail_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Delegacion)
            Me.columnPedido_Desactivado = New Global.System.Data.DataColumn("Pedido_Desactivado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedido_Desactivado)
            Me.columnLunes = New Global.System.Data.DataColumn("Lunes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunes)
            Me.columnMartes = New Global.System.Data.DataColumn("Martes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMartes)
            Me.columnMiercoles = New Global.System.Data.DataColumn("Miercoles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiercoles)
            Me.columnJueves = New Global.System.Data.DataColumn("Jueves", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJueves)
            Me.columnViernes = New Global.System.Data.DataColumn("Viernes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViernes)
            Me.columnSabado = New Global.System.Data.DataColumn("Sabado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSabado)
            Me.columnDomingo = New Global.System.Data.DataColumn("Domingo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomingo)
            Me.columnTodos_Los_Dias = New Global.System.Data.DataColumn("Todos_Los_Dias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodos_Los_Dias)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            ' True makes Constraint1 the primary key: Serie and Num_Pedido must be unique as a
            ' pair and neither may be DBNull once the row is in the table. ("A", 1) and ("B", 1)
            ' are both allowed, while another ("A", 1) is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Pedido}, true))
        End Sub

        ''' <summary>
        ''' Creates a detached row with every column DBNull; it joins the table only through
        ''' Rows.Add or one of the Add methods.
        ''' </summary>
        Public Function NewPedidosProgramadosVenta_CabeceraRow() As PedidosProgramadosVenta_CabeceraRow
            Return CType(Me.NewRow,PedidosProgramadosVenta_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this for every new row, which is what makes each cast to
        ''' PedidosProgramadosVenta_CabeceraRow in this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosProgramadosVenta_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosProgramadosVenta_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so subscribers of the untyped RowChanged event run before
        ''' those of the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosProgramadosVenta_CabeceraRowChanged(Me, New PedidosProgramadosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for RowChanging; e.Action shows whether the pending change is an add, a
        ''' change or another action.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosProgramadosVenta_CabeceraRowChanging(Me, New PedidosProgramadosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' By this point the row is Deleted, so handlers of the typed event cannot read its current
        ''' values through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosProgramadosVenta_CabeceraRowDeleted(Me, New PedidosProgramadosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, so its values are still readable here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosProgramadosVenta_CabeceraRowDeleting(Me, New PedidosProgramadosVenta_CabeceraRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
        ''' table with no Deleted state for an adapter update to find.
        ''' </summary>
        Public Sub RemovePedidosProgramadosVenta_CabeceraRow(ByVal row As PedidosProgramadosVenta_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosProgramadosVenta_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table, so each property reaches its column without casting Me.Table on
        ''' every access.
        ''' </summary>
        Private tablePedidosProgramadosVenta_Cabecera As PedidosProgramadosVenta_CabeceraDataTable

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder; the builder sets Table, so the
        ''' cast on the next line matches.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosProgramadosVenta_Cabecera = CType(Me.Table,PedidosProgramadosVenta_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' String key column. A DBNull value makes the VB conversion throw InvalidCastException,
        ''' which is rethrown as StrongTypingException with the original as inner exception; an
        ''' attached row cannot hold DBNull here.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing the key on a row in the table is checked at once: a value that
                ' duplicates another row's Serie and Num_Pedido pair throws ConstraintException.
                Me(Me.tablePedidosProgramadosVenta_Cabecera.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal key column; changing it on a header leaves the lines that matched the old pair
        ''' untouched, because the relation has no constraints and so no cascade runs.
        ''' </summary>
        Public Property Num_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Num_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Pedido' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a non-nullable Decimal, so it can never store DBNull;
                ' SetNum_PedidoNull does that, and the primary key rejects it on an attached row.
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Num_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal that may be DBNull; only IsCodigo_ClienteNull tells an empty value apart, since
        ''' the getter throws instead of returning 0.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Outside BeginEdit each assignment is an edit of its own and raises RowChanging and
        ''' RowChanged, relayed as the typed events.
        ''' </summary>
        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Forma_PagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 4; on DBNull the getter throws StrongTypingException naming Cod_Iva1 and the
        ''' table, which identifies the column in a stack trace.
        ''' </summary>
        Public Property Cod_Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva1' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A row from NewPedidosProgramadosVenta_CabeceraRow starts DBNull here, so reading before
        ''' assigning throws.
        ''' </summary>
        Public Property Porcen_Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva1' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored exactly as assigned; nothing in this class derives it from Porcen_Iva1 or any
        ''' other column.
        ''' </summary>
        Public Property Porcen_Rec1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Rec1' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal value stored as given; the column has no expression, so it is never
        ''' recalculated.
        ''' </summary>
        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Base1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading this on a row marked Deleted throws, because the indexer reads the current
        ''' version, which a deleted row no longer has.
        ''' </summary>
        Public Property Impor_Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Iva1' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last column of group 1; the same getter and setter pattern repeats for every Decimal
        ''' column in the row.
        ''' </summary>
        Public Property Impor_Rec1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Rec1' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 10, first of group 2; DBNull throws on read just as in group 1.
        ''' </summary>
        Public Property Cod_Iva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva2' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter value is already Decimal, matching the column type, so assignment needs no
        ''' conversion.
        ''' </summary>
        Public Property Porcen_Iva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva2' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 12; use IsPorcen_Rec2Null before reading when a row may leave group 2 empty.
        ''' </summary>
        Public Property Porcen_Rec2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Rec2' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 13; stored as given, with no link to Total_Bases.
        ''' </summary>
        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Base2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 14; outside BeginEdit each assignment raises the row change events on its own.
        ''' </summary>
        Public Property Impor_Iva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Iva2' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 15, last of group 2.
        ''' </summary>
        Public Property Impor_Rec2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Rec2' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 16, first of group 3; reading DBNull throws StrongTypingException.
        ''' </summary>
        Public Property Cod_Iva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva3' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 17; a freshly created row holds DBNull here until assigned.
        ''' </summary>
        Public Property Porcen_Iva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva3' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 18; the property cannot assign DBNull, SetPorcen_Rec3Null does.
        ''' </summary>
        Public Property Porcen_Rec3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Rec3' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 19; stored value only, never recomputed.
        ''' </summary>
        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Base3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 20; unreadable on a Deleted row, like every typed property.
        ''' </summary>
        Public Property Impor_Iva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Iva3' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 21, last of group 3.
        ''' </summary>
        Public Property Impor_Rec3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Rec3' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 22, first of group 4; DBNull reads throw rather than yield 0.
        ''' </summary>
        Public Property Cod_Iva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva4' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 23; check IsPorcen_Iva4Null when the group may be unused.
        ''' </summary>
        Public Property Porcen_Iva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva4' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 24; the exception message names Porcen_Rec4, so a failing read points to this
        ''' column.
        ''' </summary>
        Public Property Porcen_Rec4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Rec4' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 25; a stored value with no expression behind it.
        ''' </summary>
        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Base4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 26; each assignment outside BeginEdit is its own edit.
        ''' </summary>
        Public Property Impor_Iva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Iva4' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 27, last of group 4.
        ''' </summary>
        Public Property Impor_Rec4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Rec4' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 28, first of group 5; starts as DBNull in a new row.
        ''' </summary>
        Public Property Cod_Iva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva5' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 29; the getter throws on DBNull, as do all getters in this class.
        ''' </summary>
        Public Property Porcen_Iva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva5' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 30; SetPorcen_Rec5Null is the only way to empty it again.
        ''' </summary>
        Public Property Porcen_Rec5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Rec5' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 31; stored as given.
        ''' </summary>
        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Base5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 32; unreadable on a Deleted row.
        ''' </summary>
        Public Property Impor_Iva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Iva5' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 33, the last Decimal in the repeated groups.
        ''' </summary>
        Public Property Impor_Rec5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Rec5' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 34; holds whatever was stored, and summing Base1 to Base5 is left to the code that
        ''' fills the row.
        ''' </summary>
        Public Property Total_Bases() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_BasesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Bases' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_BasesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 35; stored as given, with no expression column behind it.
        ''' </summary>
        Public Property Total_Ivas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_IvasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ivas' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_IvasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 36; DBNull reads throw StrongTypingException.
        ''' </summary>
        Public Property Total_Rec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_RecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Rec' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_RecColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 37; stored as given like the other totals, and not part of any key.
        ''' </summary>
        Public Property Total_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Pedido' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 38; a DBNull value throws on read, so check IsDelegacionNull on rows
        ''' that may leave it empty.
        ''' </summary>
        Public Property Delegacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.DelegacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 39; DBNull throws on read instead of returning Nothing or an empty
        ''' string.
        ''' </summary>
        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 40; an empty string and DBNull are different values, and only DBNull
        ''' throws.
        ''' </summary>
        Public Property Direccion1_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion1_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 41; may be DBNull, so check IsDireccion2_ClienteNull before reading.
        ''' </summary>
        Public Property Direccion2_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 42, returned exactly as stored, leading zeros included.
        ''' </summary>
        Public Property CP_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.CP_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 43.
        ''' </summary>
        Public Property Poblacion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 44, last of the client block.
        ''' </summary>
        Public Property Provincia_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia_Cliente' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 45, first of the Delegacion text block.
        ''' </summary>
        Public Property Nombre_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 46.
        ''' </summary>
        Public Property Direccion1_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion1_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 47; may be DBNull, so check IsDireccion2_DelegacionNull first.
        ''' </summary>
        Public Property Direccion2_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 48, stored as text like CP_Cliente.
        ''' </summary>
        Public Property CP_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.CP_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.CP_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 49.
        ''' </summary>
        Public Property Poblacion_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 50.
        ''' </summary>
        Public Property Provincia_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 51; read as stored text, with no format check on assignment.
        ''' </summary>
        Public Property EMail_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.EMail_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Delegacion' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.EMail_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 52; a DBNull value throws on read rather than being treated as False.
        ''' </summary>
        Public Property Pedido_Desactivado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Pedido_DesactivadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedido_Desactivado' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Pedido_DesactivadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 53, first weekday flag; DBNull throws on read.
        ''' </summary>
        Public Property Lunes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.LunesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lunes' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.LunesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 54; set and read independently of the other days.
        ''' </summary>
        Public Property Martes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.MartesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Martes' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.MartesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 55.
        ''' </summary>
        Public Property Miercoles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.MiercolesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miercoles' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.MiercolesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 56.
        ''' </summary>
        Public Property Jueves() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.JuevesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jueves' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.JuevesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 57.
        ''' </summary>
        Public Property Viernes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.ViernesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viernes' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.ViernesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 58.
        ''' </summary>
        Public Property Sabado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.SabadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sabado' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.SabadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 59, last weekday flag.
        ''' </summary>
        Public Property Domingo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.DomingoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Domingo' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.DomingoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 60; setting it changes no weekday column, and setting the days does not
        ''' change it.
        ''' </summary>
        Public Property Todos_Los_Dias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Todos_Los_DiasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Todos_Los_Dias' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Todos_Los_DiasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 61; independent of the lines table's Representante column.
        ''' </summary>
        Public Property Representante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 62, the row's last column.
        ''' </summary>
        Public Property Nombre_Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Representante' in table 'PedidosProgramadosVenta_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An attached row cannot hold DBNull in this key column, so this returns True only for a
        ''' row not yet added.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.SerieColumn)
        End Function

        ''' <summary>
        ''' On a row already in the table the primary key rejects DBNull and the assignment throws;
        ''' on a detached row it succeeds, and Rows.Add then fails.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only on a detached row, since the key column cannot be DBNull once added.
        ''' </summary>
        Public Function IsNum_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Num_PedidoColumn)
        End Function

        ''' <summary>
        ''' Same rule as SetSerieNull: rejected on an attached row because Num_Pedido is part of the
        ''' primary key.
        ''' </summary>
        Public Sub SetNum_PedidoNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Num_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Codigo_Cliente, whose getter throws on DBNull.
        ''' </summary>
        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Codigo_ClienteColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the Decimal setter cannot express; a later read of Codigo_Cliente
        ''' throws until a value is assigned.
        ''' </summary>
        Public Sub SetCodigo_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when reading Forma_Pago would throw.
        ''' </summary>
        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Forma_PagoColumn)
        End Function

        ''' <summary>
        ''' Empties the column; the change raises the row events like any assignment.
        ''' </summary>
        Public Sub SetForma_PagoNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Cod_Iva1 getter, which throws on DBNull.
        ''' </summary>
        Public Function IsCod_Iva1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva1Column)
        End Function

        ''' <summary>
        ''' The only way to return Cod_Iva1 to DBNull after a value has been set.
        ''' </summary>
        Public Sub SetCod_Iva1Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Iva1 getter.
        ''' </summary>
        Public Function IsPorcen_Iva1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva1Column)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the Decimal setter cannot.
        ''' </summary>
        Public Sub SetPorcen_Iva1Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Rec1 getter.
        ''' </summary>
        Public Function IsPorcen_Rec1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec1Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Rec1; a later read throws until a value is set.
        ''' </summary>
        Public Sub SetPorcen_Rec1Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Base1 getter.
        ''' </summary>
        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Base1Column)
        End Function

        ''' <summary>
        ''' Empties Base1.
        ''' </summary>
        Public Sub SetBase1Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Base1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Iva1 getter.
        ''' </summary>
        Public Function IsImpor_Iva1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva1Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Iva1.
        ''' </summary>
        Public Sub SetImpor_Iva1Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Rec1 getter.
        ''' </summary>
        Public Function IsImpor_Rec1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec1Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Rec1, the last column of group 1.
        ''' </summary>
        Public Sub SetImpor_Rec1Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Cod_Iva2 getter; useful when group 2 is left unused.
        ''' </summary>
        Public Function IsCod_Iva2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva2Column)
        End Function

        ''' <summary>
        ''' Empties Cod_Iva2.
        ''' </summary>
        Public Sub SetCod_Iva2Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Iva2 getter.
        ''' </summary>
        Public Function IsPorcen_Iva2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva2Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Iva2.
        ''' </summary>
        Public Sub SetPorcen_Iva2Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Rec2 getter.
        ''' </summary>
        Public Function IsPorcen_Rec2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec2Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Rec2.
        ''' </summary>
        Public Sub SetPorcen_Rec2Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Base2 getter.
        ''' </summary>
        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Base2Column)
        End Function

        ''' <summary>
        ''' Empties Base2.
        ''' </summary>
        Public Sub SetBase2Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Base2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Iva2 getter.
        ''' </summary>
        Public Function IsImpor_Iva2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva2Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Iva2.
        ''' </summary>
        Public Sub SetImpor_Iva2Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Rec2 getter.
        ''' </summary>
        Public Function IsImpor_Rec2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec2Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Rec2.
        ''' </summary>
        Public Sub SetImpor_Rec2Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Cod_Iva3 getter; group 3 may be left DBNull throughout.
        ''' </summary>
        Public Function IsCod_Iva3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva3Column)
        End Function

        ''' <summary>
        ''' Empties Cod_Iva3.
        ''' </summary>
        Public Sub SetCod_Iva3Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Iva3 getter.
        ''' </summary>
        Public Function IsPorcen_Iva3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva3Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Iva3.
        ''' </summary>
        Public Sub SetPorcen_Iva3Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Rec3 getter.
        ''' </summary>
        Public Function IsPorcen_Rec3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec3Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Rec3.
        ''' </summary>
        Public Sub SetPorcen_Rec3Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Base3 getter.
        ''' </summary>
        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Base3Column)
        End Function

        ''' <summary>
        ''' Empties Base3.
        ''' </summary>
        Public Sub SetBase3Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Base3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Iva3 getter.
        ''' </summary>
        Public Function IsImpor_Iva3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva3Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Iva3.
        ''' </summary>
        Public Sub SetImpor_Iva3Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Rec3 getter.
        ''' </summary>
        Public Function IsImpor_Rec3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec3Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Rec3.
        ''' </summary>
        Public Sub SetImpor_Rec3Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Cod_Iva4 getter.
        ''' </summary>
        Public Function IsCod_Iva4Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva4Column)
        End Function

        ''' <summary>
        ''' Empties Cod_Iva4.
        ''' </summary>
        Public Sub SetCod_Iva4Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Iva4 getter.
        ''' </summary>
        Public Function IsPorcen_Iva4Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva4Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Iva4.
        ''' </summary>
        Public Sub SetPorcen_Iva4Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Rec4 getter.
        ''' </summary>
        Public Function IsPorcen_Rec4Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec4Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Rec4.
        ''' </summary>
        Public Sub SetPorcen_Rec4Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Base4 getter.
        ''' </summary>
        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Base4Column)
        End Function

        ''' <summary>
        ''' Empties Base4.
        ''' </summary>
        Public Sub SetBase4Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Base4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Iva4 getter.
        ''' </summary>
        Public Function IsImpor_Iva4Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva4Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Iva4.
        ''' </summary>
        Public Sub SetImpor_Iva4Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Rec4 getter.
        ''' </summary>
        Public Function IsImpor_Rec4Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec4Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Rec4.
        ''' </summary>
        Public Sub SetImpor_Rec4Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Cod_Iva5 getter.
        ''' </summary>
        Public Function IsCod_Iva5Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva5Column)
        End Function

        ''' <summary>
        ''' Empties Cod_Iva5.
        ''' </summary>
        Public Sub SetCod_Iva5Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Cod_Iva5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Iva5 getter.
        ''' </summary>
        Public Function IsPorcen_Iva5Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva5Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Iva5.
        ''' </summary>
        Public Sub SetPorcen_Iva5Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Iva5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Rec5 getter.
        ''' </summary>
        Public Function IsPorcen_Rec5Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec5Column)
        End Function

        ''' <summary>
        ''' Empties Porcen_Rec5.
        ''' </summary>
        Public Sub SetPorcen_Rec5Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Porcen_Rec5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Base5 getter.
        ''' </summary>
        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Base5Column)
        End Function

        ''' <summary>
        ''' Empties Base5.
        ''' </summary>
        Public Sub SetBase5Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Base5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Iva5 getter.
        ''' </summary>
        Public Function IsImpor_Iva5Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva5Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Iva5.
        ''' </summary>
        Public Sub SetImpor_Iva5Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Iva5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Impor_Rec5 getter.
        ''' </summary>
        Public Function IsImpor_Rec5Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec5Column)
        End Function

        ''' <summary>
        ''' Empties Impor_Rec5, the last group column.
        ''' </summary>
        Public Sub SetImpor_Rec5Null()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Impor_Rec5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Total_Bases getter.
        ''' </summary>
        Public Function IsTotal_BasesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Total_BasesColumn)
        End Function

        ''' <summary>
        ''' Empties Total_Bases; nothing recomputes it afterwards.
        ''' </summary>
        Public Sub SetTotal_BasesNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_BasesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Total_Ivas getter.
        ''' </summary>
        Public Function IsTotal_IvasNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Total_IvasColumn)
        End Function

        ''' <summary>
        ''' Empties Total_Ivas.
        ''' </summary>
        Public Sub SetTotal_IvasNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_IvasColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Total_Rec getter.
        ''' </summary>
        Public Function IsTotal_RecNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Total_RecColumn)
        End Function

        ''' <summary>
        ''' Empties Total_Rec.
        ''' </summary>
        Public Sub SetTotal_RecNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_RecColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Total_Pedido getter.
        ''' </summary>
        Public Function IsTotal_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Total_PedidoColumn)
        End Function

        ''' <summary>
        ''' Empties Total_Pedido.
        ''' </summary>
        Public Sub SetTotal_PedidoNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Total_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Delegacion getter.
        ''' </summary>
        Public Function IsDelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties Delegacion; the Delegacion text columns keep their values.
        ''' </summary>
        Public Sub SetDelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True for DBNull only; an empty string returns False and reads without error.
        ''' </summary>
        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_ClienteColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which differs from assigning an empty string.
        ''' </summary>
        Public Sub SetNombre_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Direccion1_Cliente getter.
        ''' </summary>
        Public Function IsDireccion1_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_ClienteColumn)
        End Function

        ''' <summary>
        ''' Empties Direccion1_Cliente.
        ''' </summary>
        Public Sub SetDireccion1_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Direccion2_Cliente getter.
        ''' </summary>
        Public Function IsDireccion2_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_ClienteColumn)
        End Function

        ''' <summary>
        ''' Empties Direccion2_Cliente.
        ''' </summary>
        Public Sub SetDireccion2_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the CP_Cliente getter.
        ''' </summary>
        Public Function IsCP_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.CP_ClienteColumn)
        End Function

        ''' <summary>
        ''' Empties CP_Cliente.
        ''' </summary>
        Public Sub SetCP_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.CP_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Poblacion_Cliente getter.
        ''' </summary>
        Public Function IsPoblacion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_ClienteColumn)
        End Function

        ''' <summary>
        ''' Empties Poblacion_Cliente.
        ''' </summary>
        Public Sub SetPoblacion_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Provincia_Cliente getter.
        ''' </summary>
        Public Function IsProvincia_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_ClienteColumn)
        End Function

        ''' <summary>
        ''' Empties Provincia_Cliente.
        ''' </summary>
        Public Sub SetProvincia_ClienteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Nombre_Delegacion getter.
        ''' </summary>
        Public Function IsNombre_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties Nombre_Delegacion.
        ''' </summary>
        Public Sub SetNombre_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Direccion1_Delegacion getter.
        ''' </summary>
        Public Function IsDireccion1_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties Direccion1_Delegacion.
        ''' </summary>
        Public Sub SetDireccion1_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion1_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Direccion2_Delegacion getter.
        ''' </summary>
        Public Function IsDireccion2_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties Direccion2_Delegacion.
        ''' </summary>
        Public Sub SetDireccion2_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Direccion2_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the CP_Delegacion getter.
        ''' </summary>
        Public Function IsCP_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.CP_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties CP_Delegacion.
        ''' </summary>
        Public Sub SetCP_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.CP_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Poblacion_Delegacion getter.
        ''' </summary>
        Public Function IsPoblacion_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties Poblacion_Delegacion.
        ''' </summary>
        Public Sub SetPoblacion_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Poblacion_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Provincia_Delegacion getter.
        ''' </summary>
        Public Function IsProvincia_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties Provincia_Delegacion.
        ''' </summary>
        Public Sub SetProvincia_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Provincia_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the EMail_Delegacion getter.
        ''' </summary>
        Public Function IsEMail_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.EMail_DelegacionColumn)
        End Function

        ''' <summary>
        ''' Empties EMail_Delegacion.
        ''' </summary>
        Public Sub SetEMail_DelegacionNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.EMail_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A third state beside True and False: when this returns True, reading Pedido_Desactivado
        ''' throws.
        ''' </summary>
        Public Function IsPedido_DesactivadoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Pedido_DesactivadoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the Boolean setter cannot express.
        ''' </summary>
        Public Sub SetPedido_DesactivadoNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Pedido_DesactivadoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Lunes getter; a DBNull day flag is not False.
        ''' </summary>
        Public Function IsLunesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.LunesColumn)
        End Function

        ''' <summary>
        ''' Empties Lunes.
        ''' </summary>
        Public Sub SetLunesNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.LunesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Martes getter.
        ''' </summary>
        Public Function IsMartesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.MartesColumn)
        End Function

        ''' <summary>
        ''' Empties Martes.
        ''' </summary>
        Public Sub SetMartesNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.MartesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Miercoles getter.
        ''' </summary>
        Public Function IsMiercolesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.MiercolesColumn)
        End Function

        ''' <summary>
        ''' Empties Miercoles.
        ''' </summary>
        Public Sub SetMiercolesNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.MiercolesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Jueves getter.
        ''' </summary>
        Public Function IsJuevesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.JuevesColumn)
        End Function

        ''' <summary>
        ''' Empties Jueves.
        ''' </summary>
        Public Sub SetJuevesNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.JuevesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Viernes getter.
        ''' </summary>
        Public Function IsViernesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.ViernesColumn)
        End Function

        ''' <summary>
        ''' Empties Viernes.
        ''' </summary>
        Public Sub SetViernesNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.ViernesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Sabado getter.
        ''' </summary>
        Public Function IsSabadoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.SabadoColumn)
        End Function

        ''' <summary>
        ''' Empties Sabado.
        ''' </summary>
        Public Sub SetSabadoNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.SabadoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Domingo getter.
        ''' </summary>
        Public Function IsDomingoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.DomingoColumn)
        End Function

        ''' <summary>
        ''' Empties Domingo.
        ''' </summary>
        Public Sub SetDomingoNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.DomingoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodos_Los_DiasNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Todos_Los_DiasColumn)
        End Function

        Public Sub SetTodos_Los_DiasNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Todos_Los_DiasColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Representante getter.
        ''' </summary>
        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.RepresentanteColumn)
        End Function

        ''' <summary>
        ''' Empties Representante; Nombre_Representante keeps its value.
        ''' </summary>
        Public Sub SetRepresentanteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Nombre_Representante getter.
        ''' </summary>
        Public Function IsNombre_RepresentanteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_RepresentanteColumn)
        End Function

        ''' <summary>
        ''' Empties Nombre_Representante, the row's last column.
        ''' </summary>
        Public Sub SetNombre_RepresentanteNull()
            Me(Me.tablePedidosProgramadosVenta_Cabecera.Nombre_RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument for the header events; the row and the action are fixed by the constructor
    ''' and exposed read-only.
    ''' </summary>
    Public Class PedidosProgramadosVenta_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosProgramadosVenta_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the OnRow overrides from the untyped arguments, with the row already cast to
        ''' the typed class.
        ''' </summary>
        Public Sub New(ByVal row As PedidosProgramadosVenta_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosProgramadosVenta_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers what caused the event, for example Add when a row joins the table or
        ''' Change when a value is assigned.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PedidosProgramadosVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosProgramadosVenta_LineasRow)
        ''' <summary>
        ''' Serie and Num_Pedido are the child side of the relation and, with Linea, this table's
        ''' primary key.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Pedido As Global.System.Data.DataColumn
        ''' <summary>
        ''' Decimal and the third key column, so two lines of one order pair differ by Linea.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        ''' <summary>
        ''' Unidades through Porcen_Recargo are Decimal columns without expressions, so Total and
        ''' Iva are stored values and are never computed from the others.
        ''' </summary>
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        Private columnIva As Global.System.Data.DataColumn
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        ''' <summary>
        ''' Same name as a header column, but nothing links the two.
        ''' </summary>
        Private columnRepresentante As Global.System.Data.DataColumn
        Private columnNombre_Representante As Global.System.Data.DataColumn
        ''' <summary>
        ''' String and the last column, index 14.
        ''' </summary>
        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name set here is the one the dataset's InitVars looks up, and the relation refers to
        ''' this table's columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidosProgramadosVenta_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings but builds no columns, so accessors return Nothing until InitVars runs;
        ''' table.DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only where the source differs from its dataset, so inherited settings stay
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name, as in the header table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Index 0, String; child column matched against header Serie by the relation and first
        ''' member of the key.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Index 1, Decimal; matched against header Num_Pedido, so a line with "A" and 5 belongs to
        ''' header ("A", 5).
        ''' </summary>
        Public ReadOnly Property Num_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Pedido
            End Get
        End Property

        ''' <summary>
        ''' Index 2, Decimal; completes the three-column key.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Index 3, Decimal, outside any key.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Index 4, Decimal.
        ''' </summary>
        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' Index 5, Decimal.
        ''' </summary>
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        ''' <summary>
        ''' Index 6, Decimal.
        ''' </summary>
        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        ''' <summary>
        ''' Index 7, Decimal.
        ''' </summary>
        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        ''' <summary>
        ''' Index 8, Decimal; stored as given, never computed from the other columns.
        ''' </summary>
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        ''' <summary>
        ''' Index 9, Decimal.
        ''' </summary>
        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        ''' <summary>
        ''' Index 10, Decimal; a stored value.
        ''' </summary>
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        ''' <summary>
        ''' Index 11, Decimal.
        ''' </summary>
        Public ReadOnly Property Porcen_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Recargo
            End Get
        End Property

        ''' <summary>
        ''' Index 12, Decimal.
        ''' </summary>
        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        ''' <summary>
        ''' Index 13, String.
        ''' </summary>
        Public ReadOnly Property Nombre_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Representante
            End Get
        End Property

        ''' <summary>
        ''' Index 14, String; the last column, so ItemArray holds 15 entries.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including Deleted ones whose deletion has not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based; an index at or past Count throws IndexOutOfRangeException, and the cast
        ''' holds because NewRowFromBuilder builds every row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosProgramadosVenta_LineasRow
            Get
                Return CType(Me.Rows(index),PedidosProgramadosVenta_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the untyped RowChanging event; an exception from a handler reaches the code
        ''' that made the change.
        ''' </summary>
        Public Event PedidosProgramadosVenta_LineasRowChanging As PedidosProgramadosVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowChanged event.
        ''' </summary>
        Public Event PedidosProgramadosVenta_LineasRowChanged As PedidosProgramadosVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised before the row becomes Deleted, while its values are still readable.
        ''' </summary>
        Public Event PedidosProgramadosVenta_LineasRowDeleting As PedidosProgramadosVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised once the row is Deleted; the typed properties then throw if read.
        ''' </summary>
        Public Event PedidosProgramadosVenta_LineasRowDeleted As PedidosProgramadosVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow; a repeated Serie, Num_Pedido and Linea
        ''' triple throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddPedidosProgramadosVenta_LineasRow(ByVal row As PedidosProgramadosVenta_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional overload: the 15 parameters fill ItemArray in column order, Serie at index 0
        ''' and Descripcion at index 14.
        ''' </summary>
        Public Overloads Function AddPedidosProgramadosVenta_LineasRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Porcen_Iva As Decimal,  _
                    ByVal Iva As Decimal,  _
                    ByVal Porcen_Recargo As Decimal,  _
                    ByVal Representante As Decimal,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Descripcion As String) As PedidosProgramadosVenta_LineasRow
            ' NewRow returns a detached row made by NewRowFromBuilder, so the cast succeeds.
            Dim rowPedidosProgramadosVenta_LineasRow As PedidosProgramadosVenta_LineasRow = CType(Me.NewRow,PedidosProgramadosVenta_LineasRow)
            ' Order must follow InitClass exactly; moving a column there without moving its value
            ' here puts values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Pedido, Linea, Articulo, Unidades, Precio, Dto1, Dto2, Total, Porcen_Iva, Iva, Porcen_Recargo, Representante, Nombre_Representante, Descripcion}
            ' Each value is converted to its column's type; one that cannot convert throws before
            ' the row is added.
            rowPedidosProgramadosVenta_LineasRow.ItemArray = columnValuesArray
            ' Adding checks the three-column key, so a duplicate triple throws and the row is not
            ' added.
            Me.Rows.Add(rowPedidosProgramadosVenta_LineasRow)
            ' Returns the row now in the table.
            Return rowPedidosProgramadosVenta_LineasRow
        End Function

        ''' <summary>
        ''' Copies the structure, not the rows; InitVars rebinds the copy's fields by name to the
        ''' columns it holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosProgramadosVenta_LineasDataTable = CType(MyBase.Clone,PedidosProgramadosVenta_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create copies as this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosProgramadosVenta_LineasDataTable()
        End Function

        ''' <summary>
        ''' Finds the 15 columns by name; a missing name leaves its field Nothing and breaks the row
        ''' property that uses it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Pedido = MyBase.Columns("Num_Pedido")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Creates the 15 columns in the order the positional Add overload relies on, then declares
        ''' the key.
        ''' </summary>
        Private Sub InitClass()
            ' No default, expression or AllowDBNull setting, so each column starts DBNull in a new
            ' row.
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Pedido = New Global.System.Data.DataColumn("Num_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Pedido)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' True makes this the primary key: lines ("A", 5, 1) and ("A", 5, 2) coexist, another
            ' ("A", 5, 1) is rejected, and none of the three columns may be DBNull once the row is
            ' added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Pedido, Me.columnLinea}, true))
        End Sub

        ''' <summary>
        ''' Creates a detached row with every column DBNull; it joins the table only when added.
        ''' </summary>
        Public Function NewPedidosProgramadosVenta_LineasRow() As PedidosProgramadosVenta_LineasRow
            Return CType(Me.NewRow,PedidosProgramadosVenta_LineasRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow, which makes each cast to PedidosProgramadosVenta_LineasRow in
        ''' this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosProgramadosVenta_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosProgramadosVenta_LineasRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so untyped subscribers run before typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosProgramadosVenta_LineasRowChanged(Me, New PedidosProgramadosVenta_LineasRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for RowChanging; e.Action describes the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosProgramadosVenta_LineasRowChanging(Me, New PedidosProgramadosVenta_LineasRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is already Deleted, so its current values cannot be read through the typed
        ''' properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosProgramadosVenta_LineasRowDeleted(Me, New PedidosProgramadosVenta_LineasRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosProgramadosVenta_LineasRowDeleting(Me, New PedidosProgramadosVenta_LineasRowChangeEvent(CType(e.Row,PedidosProgramadosVenta_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so no Deleted row is left for an adapter
        ''' update to find.
        ''' </summary>
        Public Sub RemovePedidosProgramadosVenta_LineasRow(ByVal row As PedidosProgramadosVenta_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosProgramadosVenta_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table used by every property of the row.
        ''' </summary>
        Private tablePedidosProgramadosVenta_Lineas As PedidosProgramadosVenta_LineasDataTable

        ''' <summary>
        ''' Called only through NewRowFromBuilder; the builder sets Table, so the cast on the next
        ''' line matches.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosProgramadosVenta_Lineas = CType(Me.Table,PedidosProgramadosVenta_LineasDataTable)
        End Sub

        ''' <summary>
        ''' String key column; DBNull throws StrongTypingException, and an attached row cannot hold
        ''' it.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' A change on an attached row that duplicates another line's Serie, Num_Pedido and
                ' Linea throws ConstraintException.
                Me(Me.tablePedidosProgramadosVenta_Lineas.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal key column; changing it can move the line to another header, or to none, since
        ''' the relation checks nothing.
        ''' </summary>
        Public Property Num_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.Num_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Pedido' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.Num_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal key column; the triple with Serie and Num_Pedido must stay unique.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 3; DBNull throws on read.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 4; a new row holds DBNull here until assigned.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 5; stored as given.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 6; the setter cannot store DBNull, SetDto1Null does.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 7.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 8; holds whatever was stored, and changing Unidades or Precio does not
        ''' update it.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 9.
        ''' </summary>
        Public Property Porcen_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.Porcen_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.Porcen_IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 10; a stored value, like Total.
        ''' </summary>
        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 11.
        ''' </summary>
        Public Property Porcen_Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.Porcen_RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Recargo' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.Porcen_RecargoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 12; independent of the header's Representante.
        ''' </summary>
        Public Property Representante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 13; DBNull throws rather than returning an empty string.
        ''' </summary>
        Public Property Nombre_Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.Nombre_RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Representante' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at index 14, the last column.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosProgramadosVenta_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PedidosProgramadosVenta_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosProgramadosVenta_Lineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True only on a detached row, because the key column cannot be DBNull once added.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.SerieColumn)
        End Function

        ''' <summary>
        ''' Rejected on an attached row, since Serie is part of the primary key.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only on a detached row.
        ''' </summary>
        Public Function IsNum_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.Num_PedidoColumn)
        End Function

        ''' <summary>
        ''' Rejected on an attached row, as for Serie.
        ''' </summary>
        Public Sub SetNum_PedidoNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.Num_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only on a detached row.
        ''' </summary>
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.LineaColumn)
        End Function

        ''' <summary>
        ''' Rejected on an attached row, because Linea is in the key.
        ''' </summary>
        Public Sub SetLineaNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Articulo getter.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.ArticuloColumn)
        End Function

        ''' <summary>
        ''' Empties Articulo.
        ''' </summary>
        Public Sub SetArticuloNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Unidades getter.
        ''' </summary>
        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.UnidadesColumn)
        End Function

        ''' <summary>
        ''' Empties Unidades; Total keeps its stored value.
        ''' </summary>
        Public Sub SetUnidadesNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Precio getter.
        ''' </summary>
        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.PrecioColumn)
        End Function

        ''' <summary>
        ''' Empties Precio.
        ''' </summary>
        Public Sub SetPrecioNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Dto1 getter.
        ''' </summary>
        Public Function IsDto1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.Dto1Column)
        End Function

        ''' <summary>
        ''' Empties Dto1.
        ''' </summary>
        Public Sub SetDto1Null()
            Me(Me.tablePedidosProgramadosVenta_Lineas.Dto1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Dto2 getter.
        ''' </summary>
        Public Function IsDto2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.Dto2Column)
        End Function

        ''' <summary>
        ''' Empties Dto2.
        ''' </summary>
        Public Sub SetDto2Null()
            Me(Me.tablePedidosProgramadosVenta_Lineas.Dto2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Total getter.
        ''' </summary>
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.TotalColumn)
        End Function

        ''' <summary>
        ''' Empties Total.
        ''' </summary>
        Public Sub SetTotalNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Iva getter.
        ''' </summary>
        Public Function IsPorcen_IvaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.Porcen_IvaColumn)
        End Function

        ''' <summary>
        ''' Empties Porcen_Iva.
        ''' </summary>
        Public Sub SetPorcen_IvaNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.Porcen_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Iva getter.
        ''' </summary>
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.IvaColumn)
        End Function

        ''' <summary>
        ''' Empties Iva.
        ''' </summary>
        Public Sub SetIvaNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.IvaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Porcen_Recargo getter.
        ''' </summary>
        Public Function IsPorcen_RecargoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.Porcen_RecargoColumn)
        End Function

        ''' <summary>
        ''' Empties Porcen_Recargo.
        ''' </summary>
        Public Sub SetPorcen_RecargoNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.Porcen_RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Representante getter.
        ''' </summary>
        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.RepresentanteColumn)
        End Function

        ''' <summary>
        ''' Empties Representante.
        ''' </summary>
        Public Sub SetRepresentanteNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the Nombre_Representante getter.
        ''' </summary>
        Public Function IsNombre_RepresentanteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.Nombre_RepresentanteColumn)
        End Function

        ''' <summary>
        ''' Empties Nombre_Representante.
        ''' </summary>
        Public Sub SetNombre_RepresentanteNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.Nombre_RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True for DBNull only; an empty Descripcion reads without error.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosProgramadosVenta_Lineas.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which differs from an empty string.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tablePedidosProgramadosVenta_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument for the lines events; the row and the action are fixed by the constructor.
    ''' </summary>
    Public Class PedidosProgramadosVenta_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosProgramadosVenta_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the OnRow overrides of the lines table with the row already cast.
        ''' </summary>
        Public Sub New(ByVal row As PedidosProgramadosVenta_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosProgramadosVenta_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers what caused the event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
