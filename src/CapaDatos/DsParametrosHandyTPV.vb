' Defines typed in-memory tables for a profile-based parameter set: menus per profile, the dishes
' in a profile's menu, and a lighter table of supplement articles. MenusDePerfilDataTable builds
' its 21 columns and its key rules in InitClass, caches each column in a field, and hands out rows
' as MenusDePerfilRow through NewRowFromBuilder. Rows enter through AddMenusDePerfilRow, which
' relies on the column order InitClass set up, and are located by the composite key Perfil plus
' Codigo. Every insert, change or delete passes through the OnRow overrides, which re-raise it as
' a typed event. GetTypedTableSchema registers the owning dataset's schema in an XmlSchemaSet once
' and describes the table as a diffgram-shaped complex type.
Option Strict Off
Option Explicit On

Partial Public Class DsParametrosHandyTPV
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MenusDePerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of MenusDePerfilRow)
        
        ''' <summary>
        ''' Column cache filled by InitClass when the schema is built, or by InitVars after cloning
        ''' or deserialising; the typed accessors return these fields directly, so they stay Nothing
        ''' until one of those two has run.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Descripcion1 through Descripcion9 are nine further string columns; InitClass makes each
        ''' non-null with a 40-character limit, the same as Descripcion.
        ''' </summary>
        Private columnDescripcion1 As Global.System.Data.DataColumn
        
        Private columnDescripcion2 As Global.System.Data.DataColumn
        
        Private columnDescripcion3 As Global.System.Data.DataColumn
        
        Private columnDescripcion4 As Global.System.Data.DataColumn
        
        Private columnDescripcion5 As Global.System.Data.DataColumn
        
        Private columnDescripcion6 As Global.System.Data.DataColumn
        
        Private columnDescripcion7 As Global.System.Data.DataColumn
        
        Private columnDescripcion8 As Global.System.Data.DataColumn
        
        Private columnDescripcion9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CodGrupo1 through CodGrupo9 are nine decimal columns, all marked non-null in InitClass,
        ''' so each must hold a value before a row can be added.
        ''' </summary>
        Private columnCodGrupo1 As Global.System.Data.DataColumn
        
        Private columnCodGrupo2 As Global.System.Data.DataColumn
        
        Private columnCodGrupo3 As Global.System.Data.DataColumn
        
        Private columnCodGrupo4 As Global.System.Data.DataColumn
        
        Private columnCodGrupo5 As Global.System.Data.DataColumn
        
        Private columnCodGrupo6 As Global.System.Data.DataColumn
        
        Private columnCodGrupo7 As Global.System.Data.DataColumn
        
        Private columnCodGrupo8 As Global.System.Data.DataColumn
        
        Private columnCodGrupo9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CodGrupo6Column to CodGrupo9Column expose the cached DataColumn objects, for use as
        ''' Select or sort targets or for reading a row by column rather than by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodGrupo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodGrupo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodGrupo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodGrupo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo9
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that AcceptChanges has
        ''' not yet removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes into Rows by position and casts; the cast cannot fail because NewRowFromBuilder
        ''' creates every row as MenusDePerfilRow, but an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MenusDePerfilRow
            Get
                Return CType(Me.Rows(index),MenusDePerfilRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRowChanging, OnRowChanged, OnRowDeleting and
        ''' OnRowDeleted overrides below; the Changing and Deleting events fire before the change is
        ''' applied and the other two after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MenusDePerfilRowChanging As MenusDePerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MenusDePerfilRowChanged As MenusDePerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MenusDePerfilRowDeleting As MenusDePerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MenusDePerfilRowDeleted As MenusDePerfilRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that must have been created by this table, normally through
        ''' NewMenusDePerfilRow; the non-null, length and uniqueness rules are checked at this
        ''' point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMenusDePerfilRow(ByVal row As MenusDePerfilRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Parameters are passed positionally into ItemArray, so their order has to match the
        ''' column order created in InitClass: Perfil lands at index 0, Codigo at 1, Descripcion at
        ''' 2, Descripcion1 to 9 at 3 to 11, and CodGrupo1 to 9 at 12 to 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMenusDePerfilRow(ByVal Perfil As Decimal, ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Descripcion1 As String, ByVal Descripcion2 As String, ByVal Descripcion3 As String, ByVal Descripcion4 As String, ByVal Descripcion5 As String, ByVal Descripcion6 As String, ByVal Descripcion7 As String, ByVal Descripcion8 As String, ByVal Descripcion9 As String, ByVal CodGrupo1 As Decimal, ByVal CodGrupo2 As Decimal, ByVal CodGrupo3 As Decimal, ByVal CodGrupo4 As Decimal, ByVal CodGrupo5 As Decimal, ByVal CodGrupo6 As Decimal, ByVal CodGrupo7 As Decimal, ByVal CodGrupo8 As Decimal, ByVal CodGrupo9 As Decimal) As MenusDePerfilRow
            Dim rowMenusDePerfilRow As MenusDePerfilRow = CType(Me.NewRow,MenusDePerfilRow)
            ' Exactly 21 values, one per column; if a column were added or reordered in InitClass
            ' without updating this array, the values would shift into the wrong columns or the
            ' assignment would fail.
            Dim columnValuesArray() As Object = New Object() {Perfil, Codigo, Descripcion, Descripcion1, Descripcion2, Descripcion3, Descripcion4, Descripcion5, Descripcion6, Descripcion7, Descripcion8, Descripcion9, CodGrupo1, CodGrupo2, CodGrupo3, CodGrupo4, CodGrupo5, CodGrupo6, CodGrupo7, CodGrupo8, CodGrupo9}
            ' Assigning ItemArray applies the MaxLength checks straight away, so for example a
            ' 41-character Descripcion throws ArgumentException here, before the row is added.
            rowMenusDePerfilRow.ItemArray = columnValuesArray
            ' Adding the row checks both unique constraints: with a row (Perfil 1, Codigo 5)
            ' already present, adding (Perfil 2, Codigo 5) still throws ConstraintException
            ' because Codigo alone must be unique.
            Me.Rows.Add(rowMenusDePerfilRow)
            Return rowMenusDePerfilRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPerfilCodigo(ByVal Perfil As Decimal, ByVal Codigo As Decimal) As MenusDePerfilRow
            ' Rows.Find uses the primary key set by Constraint1, so the values must be passed in
            ' that key's order, Perfil then Codigo; it returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {Perfil, Codigo}),MenusDePerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance created through CreateInstance,
            ' but the column fields of that copy are still empty.
            Dim cln As MenusDePerfilDataTable = CType(MyBase.Clone,MenusDePerfilDataTable)
            ' Rebinds the clone's column fields by name; without this every ...Column property on
            ' the clone would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable.Clone and Copy call this so that the new table has this typed class and
            ' not a plain DataTable.
            Return New MenusDePerfilDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up columns by name in a table whose columns already exist, such as a clone or a
        ''' deserialised table; a name that is absent leaves its field Nothing and does not raise an
        ''' error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion1 = MyBase.Columns("Descripcion1")
            Me.columnDescripcion2 = MyBase.Columns("Descripcion2")
            Me.columnDescripcion3 = MyBase.Columns("Descripcion3")
            Me.columnDescripcion4 = MyBase.Columns("Descripcion4")
            Me.columnDescripcion5 = MyBase.Columns("Descripcion5")
            Me.columnDescripcion6 = MyBase.Columns("Descripcion6")
            Me.columnDescripcion7 = MyBase.Columns("Descripcion7")
            Me.columnDescripcion8 = MyBase.Columns("Descripcion8")
            Me.columnDescripcion9 = MyBase.Columns("Descripcion9")
            Me.columnCodGrupo1 = MyBase.Columns("CodGrupo1")
            Me.columnCodGrupo2 = MyBase.Columns("CodGrupo2")
            Me.columnCodGrupo3 = MyBase.Columns("CodGrupo3")
            Me.columnCodGrupo4 = MyBase.Columns("CodGrupo4")
            Me.columnCodGrupo5 = MyBase.Columns("CodGrupo5")
            Me.columnCodGrupo6 = MyBase.Columns("CodGrupo6")
            Me.columnCodGrupo7 = MyBase.Columns("CodGrupo7")
            Me.columnCodGrupo8 = MyBase.Columns("CodGrupo8")
            Me.columnCodGrupo9 = MyBase.Columns("CodGrupo9")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch; the order in which columns are added here defines the
        ''' ItemArray positions that AddMenusDePerfilRow depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialise to XML as a child element of the row
            ' rather than as an attribute.
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion1 = New Global.System.Data.DataColumn("Descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion1)
            Me.columnDescripcion2 = New Global.System.Data.DataColumn("Descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion2)
            Me.columnDescripcion3 = New Global.System.Data.DataColumn("Descripcion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion3)
            Me.columnDescripcion4 = New Global.System.Data.DataColumn("Descripcion4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion4)
            Me.columnDescripcion5 = New Global.System.Data.DataColumn("Descripcion5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion5)
            Me.columnDescripcion6 = New Global.System.Data.DataColumn("Descripcion6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion6)
            Me.columnDescripcion7 = New Global.System.Data.DataColumn("Descripcion7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion7)
            Me.columnDescripcion8 = New Global.System.Data.DataColumn("Descripcion8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion8)
            Me.columnDescripcion9 = New Global.System.Data.DataColumn("Descripcion9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion9)
            Me.columnCodGrupo1 = New Global.System.Data.DataColumn("CodGrupo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo1)
            Me.columnCodGrupo2 = New Global.System.Data.DataColumn("CodGrupo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo2)
            Me.columnCodGrupo3 = New Global.System.Data.DataColumn("CodGrupo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo3)
            Me.columnCodGrupo4 = New Global.System.Data.DataColumn("CodGrupo4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo4)
            Me.columnCodGrupo5 = New Global.System.Data.DataColumn("CodGrupo5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo5)
            Me.columnCodGrupo6 = New Global.System.Data.DataColumn("CodGrupo6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo6)
            Me.columnCodGrupo7 = New Global.System.Data.DataColumn("CodGrupo7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo7)
            Me.columnCodGrupo8 = New Global.System.Data.DataColumn("CodGrupo8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo8)
            Me.columnCodGrupo9 = New Global.System.Data.DataColumn("CodGrupo9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo9)
            ' The final True makes this (Perfil, Codigo) constraint the table's primary key, which
            ' FindByPerfilCodigo and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnCodigo}, true))
            ' A second, non-key constraint makes Codigo unique across the whole table, so one
            ' Codigo value cannot appear under two different profiles.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnCodigo}, false))
            Me.columnPerfil.AllowDBNull = false
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            ' Non-null still allows an empty string; only Nothing or DBNull is rejected, and the
            ' 40-character limit is checked on assignment.
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnDescripcion1.AllowDBNull = false
            Me.columnDescripcion1.MaxLength = 40
            Me.columnDescripcion2.AllowDBNull = false
            Me.columnDescripcion2.MaxLength = 40
            Me.columnDescripcion3.AllowDBNull = false
            Me.columnDescripcion3.MaxLength = 40
            Me.columnDescripcion4.AllowDBNull = false
            Me.columnDescripcion4.MaxLength = 40
            Me.columnDescripcion5.AllowDBNull = false
            Me.columnDescripcion5.MaxLength = 40
            Me.columnDescripcion6.AllowDBNull = false
            Me.columnDescripcion6.MaxLength = 40
            Me.columnDescripcion7.AllowDBNull = false
            Me.columnDescripcion7.MaxLength = 40
            Me.columnDescripcion8.AllowDBNull = false
            Me.columnDescripcion8.MaxLength = 40
            Me.columnDescripcion9.AllowDBNull = false
            Me.columnDescripcion9.MaxLength = 40
            ' These columns have no DefaultValue, so a row from NewMenusDePerfilRow holds DBNull
            ' in each of them and Rows.Add throws NoNullAllowedException if any of them is still
            ' unset.
            Me.columnCodGrupo1.AllowDBNull = false
            Me.columnCodGrupo2.AllowDBNull = false
            Me.columnCodGrupo3.AllowDBNull = false
            Me.columnCodGrupo4.AllowDBNull = false
            Me.columnCodGrupo5.AllowDBNull = false
            Me.columnCodGrupo6.AllowDBNull = false
            Me.columnCodGrupo7.AllowDBNull = false
            Me.columnCodGrupo8.AllowDBNull = false
            Me.columnCodGrupo9.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMenusDePerfilRow() As MenusDePerfilRow
            ' The row is returned detached; it joins the table only through AddMenusDePerfilRow,
            ' and until then no constraint is checked.
            Return CType(Me.NewRow,MenusDePerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every new row, which is why every row in the table can be
            ' cast to MenusDePerfilRow.
            Return New MenusDePerfilRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row type so that the base table allocates arrays of MenusDePerfilRow
            ' when it needs typed row collections.
            Return GetType(MenusDePerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate first so that no typed event args are allocated
            ' when no handler is attached; the base call above has already raised the untyped
            ' RowChanged event.
            If (Not (Me.MenusDePerfilRowChangedEvent) Is Nothing) Then
                RaiseEvent MenusDePerfilRowChanged(Me, New MenusDePerfilRowChangeEvent(CType(e.Row,MenusDePerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanging handlers see the change before
            ' typed ones; an exception thrown from either handler cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.MenusDePerfilRowChangingEvent) Is Nothing) Then
                RaiseEvent MenusDePerfilRowChanging(Me, New MenusDePerfilRowChangeEvent(CType(e.Row,MenusDePerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked Deleted; the row's current values can no longer be
            ' read, only its original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MenusDePerfilRowDeletedEvent) Is Nothing) Then
                RaiseEvent MenusDePerfilRowDeleted(Me, New MenusDePerfilRowChangeEvent(CType(e.Row,MenusDePerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers can still read its values or
            ' throw to stop the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.MenusDePerfilRowDeletingEvent) Is Nothing) Then
                RaiseEvent MenusDePerfilRowDeleting(Me, New MenusDePerfilRowChangeEvent(CType(e.Row,MenusDePerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMenusDePerfilRow(ByVal row As MenusDePerfilRow)
            ' Rows.Remove deletes and accepts in one step, so the row is gone outright and leaves
            ' no pending delete for a later update; a row that does not belong to this table
            ' throws ArgumentException.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called through XmlSchemaProvider during XML serialisation; it returns a complex type for
        ''' the table and makes sure the dataset's own schema is in the set exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsParametrosHandyTPV = New DsParametrosHandyTPV()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' which carries the inline schema, and Lax validates them only if a definition is
            ' known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data together with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes name the dataset namespace and the table's type name, so a reader
            ' can tell which typed table the payload belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MenusDePerfilDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The serialisable form of the whole owning dataset schema; the per-table type above
            ' is described only by wildcards and leaves the real structure to this schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas with the same target namespace is it worth
            ' checking for a duplicate; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Writes the candidate schema once; each existing schema is then written into
                    ' s2 and compared with it byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that each schema is written into an empty stream and
                        ' leftover bytes from the previous one cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first byte that
                            ' differs or at the end of s1; ReadByte moves the position even on the
                            ' byte that fails the test.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and it is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whatever happens, including on the early Return
                    ' above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched byte for byte;
            ' adding it this way keeps repeated serialisations from registering the same schema
            ' twice.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PlatosMenuDelPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlatosMenuDelPerfilRow)
        
        ''' <summary>
        ''' Column cache for the dish table, read by the typed accessors such as PerfilColumn.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnIndexGrupo As Global.System.Data.DataColumn
        
        Private columnCodPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before the schema is built, because the table name also becomes the
            ' XML element name of each row.
            Me.TableName = "PlatosMenuDelPerfil"
            ' BeginInit and EndInit bracket the schema setup, so constraints and expressions are
            ' applied as a whole once EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset, so that otherwise this table keeps inheriting them; a source table that
            ' is not inside a DataSet throws NullReferenceException at these checks.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo instances for the
            ' same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because the dataset has no
            ' equivalent values for them to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the columns from the serialised data; InitVars then
            ' binds the column fields to those columns by name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if the fields were never bound, for example on an instance whose
                ' columns were built outside InitClass and InitVars.
                Return Me.columnPerfil
            End Get
        End Property
        
    End Class
    
End Class

' The supplement articles of the supplement profiles (Perfil_Suplementos_Lineas joined to
' Tpv_Articulos) the handhelds' catalogue reads: profile code, line, article and its description.
Partial Public Class DsParametrosHandyTPV

    ''' <summary>
    ''' Built directly with four columns, and it declares no primary key, no unique constraint and
    ''' no non-null rule, so duplicate rows and DBNull values are both accepted.
    ''' </summary>
    Public Class PefilSuplementosArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PefilSuplementosArticulosRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "PefilSuplementosArticulos"
            ' Columns are added in the order Codigo, Linea, Cod_Articulo, Descripcion, which is
            ' the order ItemArray and positional Rows.Add use.
            Me.Columns.Add("Codigo", GetType(Decimal))
            Me.Columns.Add("Linea", GetType(Decimal))
            Me.Columns.Add("Cod_Articulo", GetType(Decimal))
            Me.Columns.Add("Descripcion", GetType(String))
        End Sub

        ''' <summary>
        ''' Makes NewRow and Rows.Add(values) produce PefilSuplementosArticulosRow objects, so rows
        ''' read from this table can be cast to that type.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PefilSuplementosArticulosRow(builder)
        End Function

        ''' <summary>
        ''' Tells TypedTableBase which row type to enumerate and to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PefilSuplementosArticulosRow)
        End Function
    End Class

    Public Class PefilSuplementosArticulosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are created only through the table's NewRowFromBuilder, where the
        ''' DataRowBuilder links each row to its table's columns.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public ReadOnly Property Cod_Articulo() As Decimal
            Get
                ' Reads the cell through the column name; unlike Descripcion there is no null
                ' check, so a DBNull value throws InvalidCastException.
                Return CType(Me("Cod_Articulo"), Decimal)
            End Get
        End Property

        Public ReadOnly Property Descripcion() As String
            Get
                ' DBNull is returned as an empty string, so callers get "" both when the article
                ' has no description and when the description really is empty.
                Return If(IsDBNull(Me("Descripcion")), "", CType(Me("Descripcion"), String))
            End Get
        End Property
    End Class

End Class
