Option Strict Off
Option Explicit On

' Typed DataSet DsDocumentosIdioma: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsDocumentosIdioma

    ''' <summary>
    ''' Typed reference to the DocLinSupleIdiomaImpresionAux table held in MyBase.Tables. InitClass
    ''' sets it when the table is created, and InitVars reassigns it by name after Clone or after a
    ''' table is removed, so it follows whatever table of that name the collection holds.
    ''' </summary>
    Private tableDocLinSupleIdiomaImpresionAux As DocLinSupleIdiomaImpresionAuxDataTable

    ''' <summary>
    ''' Same role for DocLinIdiomaFRAImpresionAux. The two typed properties below return these
    ''' fields directly instead of looking the tables up by name on each call.
    ''' </summary>
    Private tableDocLinIdiomaFRAImpresionAux As DocLinIdiomaFRAImpresionAuxDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema and
    ''' InitClass assigns the same value again. Clone copies it onto the copy by hand because the
    ''' value lives only in this private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then hooks SchemaChanged to both the table
    ''' and the relation collections. The handler is attached after InitClass, so the two Tables.Add
    ''' calls made while building the schema never reach it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the table out of the property grid, and
    ''' DesignerSerializationVisibility.Content makes the designer serialize the table's contents
    ''' rather than the reference. The getter returns the cached field, which becomes Nothing once
    ''' the table is removed and InitVars has run.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocLinSupleIdiomaImpresionAux() As DocLinSupleIdiomaImpresionAuxDataTable
        Get
            Return Me.tableDocLinSupleIdiomaImpresionAux
        End Get
    End Property

    ''' <summary>
    ''' Same attributes and cached-field lookup for DocLinIdiomaFRAImpresionAux. This property is
    ''' how callers reach that table's typed Add and Remove methods and its typed row events.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocLinIdiomaFRAImpresionAux() As DocLinIdiomaFRAImpresionAuxDataTable
        Get
            Return Me.tableDocLinIdiomaFRAImpresionAux
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base property so the value is kept in _schemaSerializationMode. Reads and
    ''' writes touch only that field, which is why Clone has to assign it onto the copy explicitly.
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
    ''' Shadows the base Tables with a property that returns the same MyBase.Tables collection, with
    ''' no filtering. Adding or removing through it therefore reaches the SchemaChanged handler like
    ''' any other change to that collection.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns MyBase.Relations unchanged. InitClass creates no relations, so only relations a
    ''' caller adds, and later removes, would raise SchemaChanged through this collection.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Hook the base DataSet calls when it sets up the typed schema on an instance built without
    ''' the public constructor, for example during deserialization. It runs the same InitClass
    ''' inside BeginInit/EndInit but attaches no SchemaChanged handler, so on such an instance
    ''' removing a table does not refresh the cached fields.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone returns a new DsDocumentosIdioma with the same structure and no rows. The
    ''' copy's fields must be pointed at the tables actually in its own collection, so InitVars
    ''' rebinds them by name. The serialization mode is assigned last because it lives in a field of
    ''' its own.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsDocumentosIdioma = CType(MyBase.Clone,DsDocumentosIdioma)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes both the DataSet's table fields and each table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by name and casts it to its typed class. A missing name yields Nothing,
    ''' and the inner column refresh is then skipped. A table of that name that is not the typed
    ''' class makes CType throw InvalidCastException. With initTable False only the DataSet-level
    ''' fields are refreshed, and each table keeps its cached columns.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDocLinSupleIdiomaImpresionAux = CType(MyBase.Tables("DocLinSupleIdiomaImpresionAux"),DocLinSupleIdiomaImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocLinSupleIdiomaImpresionAux) Is Nothing) Then
                Me.tableDocLinSupleIdiomaImpresionAux.InitVars
            End If
        End If
        ' The lookup string must match the TableName set in the table's constructor. If one is
        ' renamed without the other, this field stays Nothing after any Clone or removal.
        Me.tableDocLinIdiomaFRAImpresionAux = CType(MyBase.Tables("DocLinIdiomaFRAImpresionAux"),DocLinIdiomaFRAImpresionAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocLinIdiomaFRAImpresionAux) Is Nothing) Then
                Me.tableDocLinIdiomaFRAImpresionAux.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, empty prefix and XML namespace, turns on constraint checking, and
    ''' creates both tables. The order of the Tables.Add calls sets their index, so on a fresh
    ''' instance DocLinSupleIdiomaImpresionAux is Tables(0) and DocLinIdiomaFRAImpresionAux is
    ''' Tables(1).
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsDocumentosIdioma"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDocumentosIdioma.xsd"
        ' With EnforceConstraints True, any constraint the tables define is checked as rows are
        ' added or edited. The InitClass of DocLinIdiomaFRAImpresionAux adds no constraint and
        ' leaves every column nullable, so for that table this check has nothing to enforce.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDocLinSupleIdiomaImpresionAux = New DocLinSupleIdiomaImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocLinSupleIdiomaImpresionAux)
        Me.tableDocLinIdiomaFRAImpresionAux = New DocLinIdiomaFRAImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableDocLinIdiomaFRAImpresionAux)
    End Sub

    ''' <summary>
    ''' Reacts only to Remove. Running InitVars again makes the field of a removed table drop to
    ''' Nothing, because the name lookup no longer finds it. Add and Refresh actions leave the
    ''' fields untouched, so a table added later under one of these names is not picked up until
    ''' InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the typed row events for DocLinSupleIdiomaImpresionAux. The handler receives
    ''' the row already cast to DocLinSupleIdiomaImpresionAuxRow, together with the DataRowAction,
    ''' wrapped in DocLinSupleIdiomaImpresionAuxRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DocLinSupleIdiomaImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As DocLinSupleIdiomaImpresionAuxRowChangeEvent)

    ''' <summary>
    ''' Signature shared by the four events on DocLinIdiomaFRAImpresionAuxDataTable, which its
    ''' OnRowChanging, OnRowChanged, OnRowDeleting and OnRowDeleted overrides raise.
    ''' </summary>
    Public Delegate Sub DocLinIdiomaFRAImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As DocLinIdiomaFRAImpresionAuxRowChangeEvent)

    Partial Public Class DocLinSupleIdiomaImpresionAuxDataTable

        ''' <summary>
        ''' The name is set before InitClass because DsDocumentosIdioma.InitVars finds this table by
        ''' exactly that string. BeginInit/EndInit bracket the column setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DocLinSupleIdiomaImpresionAux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Takes the identity of an existing plain table but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the source
        ''' table's DataSet, so settings the source merely inherits stay inherited on the new table.
        ''' Locale is compared by ToString, the culture name, so es-ES against en-US counts as
        ''' different and is copied. The source table must belong to a DataSet, because its DataSet
        ''' properties are read.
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
        ''' The column accessors return the DataColumn fields cached during the table's setup.
        ''' Passing them to the row indexer avoids column-name strings. They hold the table's own
        ''' columns only once InitClass or InitVars has assigned them.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property Linea_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Documentos
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Idioma and Descripcion_General are exposed here as columns.
        ''' DocLinSupleIdiomaImpresionAuxRow declares no typed property for them, so rows read them
        ''' through the indexer with these DataColumn objects.
        ''' </summary>
        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
            End Get
        End Property

        Public ReadOnly Property Descripcion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_General
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' TipoOpcionIdioma_Ppal and Tipo_Opcion_Idioma are separate columns with separate fields.
        ''' Only Tipo_Opcion_Idioma has a typed property on the row class.
        ''' </summary>
        Public ReadOnly Property TipoOpcionIdioma_PpalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOpcionIdioma_Ppal
            End Get
        End Property

        Public ReadOnly Property Tipo_Opcion_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Opcion_Idioma
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count. It includes rows marked Deleted whose change has not yet been
        ''' accepted, because those stay in Rows until AcceptChanges. Browsable(False) hides it from
        ''' the property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. The index runs from 0 to Count-1, and an index outside that
        ''' range throws from the Rows collection. The CType relies on every row in this table
        ''' having been created as DocLinSupleIdiomaImpresionAuxRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocLinSupleIdiomaImpresionAuxRow
            Get
                Return CType(Me.Rows(index),DocLinSupleIdiomaImpresionAuxRow)
            End Get
        End Property
    End Class

    Partial Public Class DocLinSupleIdiomaImpresionAuxRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The table this row belongs to, cached once at construction so each accessor reaches its
        ''' column objects without casting Me.Table again.
        ''' </summary>
        Private tableDocLinSupleIdiomaImpresionAux As DocLinSupleIdiomaImpresionAuxDataTable

        ''' <summary>
        ''' Reached through a DataRowBuilder, not called directly. The cast of Me.Table requires the
        ''' owning table to be a DocLinSupleIdiomaImpresionAuxDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocLinSupleIdiomaImpresionAux = CType(Me.Table,DocLinSupleIdiomaImpresionAuxDataTable)
        End Sub

        ''' <summary>
        ''' This getter pattern is shared by every accessor below. A DBNull cell fails the
        ''' conversion with InvalidCastException, which is rethrown as StrongTypingException with
        ''' the original as inner exception, so read only cells known to be filled. The setter
        ''' writes through the row indexer, which checks the value against the column type and
        ''' raises the table's change events.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Numero is Decimal, and a Decimal cannot represent DBNull. An empty cell therefore ends
        ''' in the exception path instead of returning 0.
        ''' </summary>
        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing to this setter stores 0, not DBNull, because VB converts Nothing to
        ''' the default of the Decimal parameter before the indexer sees it.
        ''' </summary>
        Public Property Linea_Documentos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Linea_DocumentosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Documentos' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Linea_DocumentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is separate from Linea_Documentos above; each reads and writes only its own
        ''' column.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The nine Descripcion_Proporcion accessors differ only by column. The columns are
        ''' independent, so a row may fill some and leave others DBNull, and reading any empty one
        ''' throws.
        ''' </summary>
        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Opcion_Idioma follows the Decimal pattern: an empty cell throws
        ''' StrongTypingException, and assigning Nothing stores 0.
        ''' </summary>
        Public Property Tipo_Opcion_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinSupleIdiomaImpresionAux.Tipo_Opcion_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Opcion_Idioma' in table 'DocLinSupleIdiomaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinSupleIdiomaImpresionAux.Tipo_Opcion_IdiomaColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the row and action of one typed row event. Both are set only in the constructor and
    ''' exposed read-only.
    ''' </summary>
    Public Class DocLinSupleIdiomaImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DocLinSupleIdiomaImpresionAuxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DocLinSupleIdiomaImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Row is the live row in the table, not a copy, so changes a handler makes to it land in
        ''' the table.
        ''' </summary>
        Public ReadOnly Property Row() As DocLinSupleIdiomaImpresionAuxRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action tells Add, Change, Delete, Commit and the other DataRowAction values apart. The
        ''' same argument type serves both the changing and the changed phase.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DocLinIdiomaFRAImpresionAuxDataTable

        ''' <summary>
        ''' The name is set first because the DataSet's InitVars finds this table by exactly that
        ''' string. InitClass then adds the columns in the order the positional Add overload relies
        ''' on.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DocLinIdiomaFRAImpresionAux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same copying rule as the other table: only CaseSensitive, Locale and Namespace that
        ''' differ from the source table's DataSet are taken over, and the source must belong to a
        ''' DataSet.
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
        ''' The column accessors follow InitClass order, in which CodSerie is index 0 and
        ''' Tipo_Opcion_Idioma is index 19. They stay valid on a Clone because Clone calls InitVars.
        ''' </summary>
        Public ReadOnly Property CodSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSerie
            End Get
        End Property

        Public ReadOnly Property CodNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodNumero
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Fecha is a Date column. Together with Terminal, it is one of the two columns with a
        ''' typed IsNull check on the row class.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
            End Get
        End Property

        Public ReadOnly Property Descripcion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_General
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property Tipo_Opcion_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Opcion_Idioma
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder below creates every row of this table as
        ''' DocLinIdiomaFRAImpresionAuxRow. An index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocLinIdiomaFRAImpresionAuxRow
            Get
                Return CType(Me.Rows(index),DocLinIdiomaFRAImpresionAuxRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging before a change is stored. An exception thrown by a handler
        ''' stops the change, because it propagates out of the base DataTable's change path.
        ''' </summary>
        Public Event DocLinIdiomaFRAImpresionAuxRowChanging As DocLinIdiomaFRAImpresionAuxRowChangeEventHandler

        ''' <summary>
        ''' Raised after the base RowChanged handlers have run, once the row already holds its new
        ''' values.
        ''' </summary>
        Public Event DocLinIdiomaFRAImpresionAuxRowChanged As DocLinIdiomaFRAImpresionAuxRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting while the row still has its current values, before it is
        ''' marked Deleted.
        ''' </summary>
        Public Event DocLinIdiomaFRAImpresionAuxRowDeleting As DocLinIdiomaFRAImpresionAuxRowChangeEventHandler

        ''' <summary>
        ''' Raised after the row's state becomes Deleted; its current values can no longer be read
        ''' without a DataRowVersion.
        ''' </summary>
        Public Event DocLinIdiomaFRAImpresionAuxRowDeleted As DocLinIdiomaFRAImpresionAuxRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewDocLinIdiomaFRAImpresionAuxRow on this same table. A row that
        ''' already belongs to a table is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddDocLinIdiomaFRAImpresionAuxRow(ByVal row As DocLinIdiomaFRAImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call by filling ItemArray positionally, so the parameter
        ''' order must match the column order in InitClass. For example, Fecha is the 7th argument,
        ''' lands at index 6 and goes into the Fecha column. The Decimal and Date parameters cannot
        ''' carry DBNull; to leave Terminal or Fecha empty, build the row with
        ''' NewDocLinIdiomaFRAImpresionAuxRow and leave them unassigned.
        ''' </summary>
        Public Overloads Function AddDocLinIdiomaFRAImpresionAuxRow(ByVal CodSerie As String, ByVal CodNumero As Decimal, ByVal Serie As String, ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion_General As String, ByVal Descripcion_Proporcion_1 As String, ByVal Descripcion_Proporcion_2 As String, ByVal Descripcion_Proporcion_3 As String, ByVal Descripcion_Proporcion_4 As String, ByVal Descripcion_Proporcion_5 As String, ByVal Descripcion_Proporcion_6 As String, ByVal Descripcion_Proporcion_7 As String, ByVal Descripcion_Proporcion_8 As String, ByVal Descripcion_Proporcion_9 As String, ByVal Tipo_Opcion_Idioma As Decimal) As DocLinIdiomaFRAImpresionAuxRow
            Dim rowDocLinIdiomaFRAImpresionAuxRow As DocLinIdiomaFRAImpresionAuxRow = CType(Me.NewRow,DocLinIdiomaFRAImpresionAuxRow)
            ' Holds 20 values, one for each of the 20 columns InitClass creates. Adding a column
            ' there without extending this array would leave the new column at its default.
            Dim columnValuesArray() As Object = New Object() {CodSerie, CodNumero, Serie, Tipo, Numero, Terminal, Fecha, Linea, Codigo_Idioma, Descripcion_General, Descripcion_Proporcion_1, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, Tipo_Opcion_Idioma}
            ' The whole array goes in as one edit. A value that cannot be converted to its
            ' column's type throws here, before the row is added.
            rowDocLinIdiomaFRAImpresionAuxRow.ItemArray = columnValuesArray
            ' Rows.Add raises RowChanging and RowChanged with Action Add, which reach the typed
            ' events through the overrides below.
            Me.Rows.Add(rowDocLinIdiomaFRAImpresionAuxRow)
            Return rowDocLinIdiomaFRAImpresionAuxRow
        End Function

        ''' <summary>
        ''' DataTable.Clone creates the new table through CreateInstance and copies the columns but
        ''' not the rows. InitVars then points the column fields of the copy at its own columns
        ''' instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocLinIdiomaFRAImpresionAuxDataTable = CType(MyBase.Clone,DocLinIdiomaFRAImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes Clone and Copy produce a DocLinIdiomaFRAImpresionAuxDataTable rather than a plain
        ''' DataTable, which the cast in Clone depends on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocLinIdiomaFRAImpresionAuxDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each field by column name. A name that no longer matches leaves its field
        ''' Nothing, and the accessors that use that field then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodSerie = MyBase.Columns("CodSerie")
            Me.columnCodNumero = MyBase.Columns("CodNumero")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion_General = MyBase.Columns("Descripcion_General")
            Me.columnDescripcion_Proporcion_1 = MyBase.Columns("Descripcion_Proporcion_1")
            Me.columnDescripcion_Proporcion_2 = MyBase.Columns("Descripcion_Proporcion_2")
            Me.columnDescripcion_Proporcion_3 = MyBase.Columns("Descripcion_Proporcion_3")
            Me.columnDescripcion_Proporcion_4 = MyBase.Columns("Descripcion_Proporcion_4")
            Me.columnDescripcion_Proporcion_5 = MyBase.Columns("Descripcion_Proporcion_5")
            Me.columnDescripcion_Proporcion_6 = MyBase.Columns("Descripcion_Proporcion_6")
            Me.columnDescripcion_Proporcion_7 = MyBase.Columns("Descripcion_Proporcion_7")
            Me.columnDescripcion_Proporcion_8 = MyBase.Columns("Descripcion_Proporcion_8")
            Me.columnDescripcion_Proporcion_9 = MyBase.Columns("Descripcion_Proporcion_9")
            Me.columnTipo_Opcion_Idioma = MyBase.Columns("Tipo_Opcion_Idioma")
        End Sub

        ''' <summary>
        ''' Creates the columns in the order ItemArray and the Add overload follow, each mapped as
        ''' an XML element. No column is made non-nullable and no key or unique constraint is added,
        ''' so duplicate rows are accepted and there is no lookup by key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodSerie = New Global.System.Data.DataColumn("CodSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSerie)
            Me.columnCodNumero = New Global.System.Data.DataColumn("CodNumero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNumero)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion_General = New Global.System.Data.DataColumn("Descripcion_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_General)
            Me.columnDescripcion_Proporcion_1 = New Global.System.Data.DataColumn("Descripcion_Proporcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_1)
            Me.columnDescripcion_Proporcion_2 = New Global.System.Data.DataColumn("Descripcion_Proporcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_2)
            Me.columnDescripcion_Proporcion_3 = New Global.System.Data.DataColumn("Descripcion_Proporcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_3)
            Me.columnDescripcion_Proporcion_4 = New Global.System.Data.DataColumn("Descripcion_Proporcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_4)
            Me.columnDescripcion_Proporcion_5 = New Global.System.Data.DataColumn("Descripcion_Proporcion_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_5)
            Me.columnDescripcion_Proporcion_6 = New Global.System.Data.DataColumn("Descripcion_Proporcion_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_6)
            Me.columnDescripcion_Proporcion_7 = New Global.System.Data.DataColumn("Descripcion_Proporcion_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_7)
            Me.columnDescripcion_Proporcion_8 = New Global.System.Data.DataColumn("Descripcion_Proporcion_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_8)
            Me.columnDescripcion_Proporcion_9 = New Global.System.Data.DataColumn("Descripcion_Proporcion_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_9)
            Me.columnTipo_Opcion_Idioma = New Global.System.Data.DataColumn("Tipo_Opcion_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Opcion_Idioma)
        End Sub

        ''' <summary>
        ''' Returns a detached row with the table's schema. It does not count in Rows, and it raises
        ''' no events until it is passed to AddDocLinIdiomaFRAImpresionAuxRow.
        ''' </summary>
        Public Function NewDocLinIdiomaFRAImpresionAuxRow() As DocLinIdiomaFRAImpresionAuxRow
            Return CType(Me.NewRow,DocLinIdiomaFRAImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and whenever the table materializes rows, so every row here is the
        ''' typed class that Item and the events cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocLinIdiomaFRAImpresionAuxRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it where it needs arrays
        ''' of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocLinIdiomaFRAImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so plain DataTable.RowChanged handlers run before the typed
        ''' DocLinIdiomaFRAImpresionAuxRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocLinIdiomaFRAImpresionAuxRowChanged(Me, New DocLinIdiomaFRAImpresionAuxRowChangeEvent(CType(e.Row,DocLinIdiomaFRAImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base runs first here too, so a plain RowChanging handler that throws stops the
        ''' change before the typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocLinIdiomaFRAImpresionAuxRowChanging(Me, New DocLinIdiomaFRAImpresionAuxRowChangeEvent(CType(e.Row,DocLinIdiomaFRAImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event, raised after the base handlers. The row it carries is already in
        ''' the Deleted state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocLinIdiomaFRAImpresionAuxRowDeleted(Me, New DocLinIdiomaFRAImpresionAuxRowChangeEvent(CType(e.Row,DocLinIdiomaFRAImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event, raised while the row can still be read normally.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocLinIdiomaFRAImpresionAuxRowDeleting(Me, New DocLinIdiomaFRAImpresionAuxRowChangeEvent(CType(e.Row,DocLinIdiomaFRAImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' as row.Delete would. No pending deletion is left for later processing.
        ''' </summary>
        Public Sub RemoveDocLinIdiomaFRAImpresionAuxRow(ByVal row As DocLinIdiomaFRAImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DocLinIdiomaFRAImpresionAuxRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached once so the accessors can reach its column fields without casting
        ''' Me.Table on every call.
        ''' </summary>
        Private tableDocLinIdiomaFRAImpresionAux As DocLinIdiomaFRAImpresionAuxDataTable

        ''' <summary>
        ''' Reached through a DataRowBuilder from NewRowFromBuilder, so the cast of Me.Table to
        ''' DocLinIdiomaFRAImpresionAuxDataTable always matches.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocLinIdiomaFRAImpresionAux = CType(Me.Table,DocLinIdiomaFRAImpresionAuxDataTable)
        End Sub

        ''' <summary>
        ''' CodSerie and Serie are distinct String columns. As with every getter here, a DBNull cell
        ''' throws StrongTypingException instead of returning Nothing.
        ''' </summary>
        Public Property CodSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.CodSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSerie' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.CodSerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodNumero and Numero are likewise separate Decimal columns. Writing Nothing to either
        ''' setter stores 0.
        ''' </summary>
        Public Property CodNumero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.CodNumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodNumero' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.CodNumeroColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo is a Decimal column. The type only fixes how the value is stored, and no range is
        ''' checked.
        ''' </summary>
        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.TipoColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Terminal can be DBNull, for instance when a row was built without it through
        ''' NewDocLinIdiomaFRAImpresionAuxRow. Check IsTerminalNull before reading it to avoid
        ''' StrongTypingException.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Date conversion fails on DBNull like the others. Guard with IsFechaNull when the row
        ''' may have been added without a date.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is a Decimal column. Assigning Nothing stores 0 rather than leaving the cell
        ''' empty.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The nine description accessors share one pattern. Each reads only its own numbered
        ''' column, and an unfilled one throws on read.
        ''' </summary>
        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last typed column, at index 19 of ItemArray. The setter takes a Decimal, so it cannot
        ''' clear the cell.
        ''' </summary>
        Public Property Tipo_Opcion_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocLinIdiomaFRAImpresionAux.Tipo_Opcion_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Opcion_Idioma' in table 'DocLinIdiomaFRAImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocLinIdiomaFRAImpresionAux.Tipo_Opcion_IdiomaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull reads the current version of the cell and is True only for DBNull. An empty
        ''' string or 0 counts as filled.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDocLinIdiomaFRAImpresionAux.TerminalColumn)
        End Function

        ''' <summary>
        ''' Answers the same question for Fecha. Call it before the Fecha getter whenever the row
        ''' may lack a date.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDocLinIdiomaFRAImpresionAux.FechaColumn)
        End Function
    End Class

    ''' <summary>
    ''' Carries the row and action of the four typed events on DocLinIdiomaFRAImpresionAuxDataTable.
    ''' Both are set only by the constructor.
    ''' </summary>
    Public Class DocLinIdiomaFRAImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DocLinIdiomaFRAImpresionAuxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DocLinIdiomaFRAImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row passed to the event, the same object that sits in the table.
        ''' </summary>
        Public ReadOnly Property Row() As DocLinIdiomaFRAImpresionAuxRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction the base event reported, passed through unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
