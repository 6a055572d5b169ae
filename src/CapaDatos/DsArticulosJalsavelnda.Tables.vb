Option Strict Off
Option Explicit On

' Typed DataSet DsArticulosJalsavelnda: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsArticulosJalsavelnda

    ''' <summary>
    ''' Sets up the DataSet itself: names it, gives it its XML namespace and prefix, turns on
    ''' constraint checking and chooses schema serialization. It then creates the twelve typed
    ''' tables and adds each to Tables in the order written. If Tables starts empty,
    ''' VistaJalsavelndaArticulosPerfil sits at index 0 and ProprocionesJalsavelnda at index 11, so
    ''' moving a pair changes those positions for any code that reads Tables by index.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is written as the root element name when the set is saved as XML, and it is
        ' the name its schema carries.
        Me.DataSetName = "DsArticulosJalsavelnda"
        Me.Prefix = ""
        ' The XML namespace qualifies the elements and schema this set writes. A typed table built
        ' through its Friend copy constructor keeps its own namespace only when that namespace
        ' differs from its set's.
        Me.Namespace = "http://tempuri.org/DsArticulosJalsavelnda.xsd"
        ' With EnforceConstraints on, any unique or foreign-key constraints in these tables are
        ' checked as rows change. Turning it off for a bulk load and back on afterwards rechecks
        ' them all at once, and throws if any row breaks one.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of this set carry the full schema along with the data,
        ' so the receiving side gets tables and columns from the stream itself.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table field is assigned before its Add, so the field and the entry in MyBase.Tables
        ' are the same instance. Code that works through the field and code that finds the table
        ' by name in Tables therefore see the same rows.
        Me.tableVistaJalsavelndaArticulosPerfil = New VistaJalsavelndaArticulosPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaArticulosPerfil)
        Me.tableVistaJalsavelndaDepartamentosPerfil = New VistaJalsavelndaDepartamentosPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaDepartamentosPerfil)
        Me.tableVistaJalsavelndaPlatosMenuPerfil = New VistaJalsavelndaPlatosMenuPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaPlatosMenuPerfil)
        Me.tableVistaJalsavelndaGruposDeMenuPerfil = New VistaJalsavelndaGruposDeMenuPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaGruposDeMenuPerfil)
        Me.tableVistaJalsavelndaComentarios = New VistaJalsavelndaComentariosDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaComentarios)
        Me.tableVistaJalsavelndaComentariosIdioma = New VistaJalsavelndaComentariosIdiomaDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaComentariosIdioma)
        Me.tableVistaJalsavelndaGruposComentario = New VistaJalsavelndaGruposComentarioDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaGruposComentario)
        Me.tableGrupoComentarios_Lineas_Idiomas = New GrupoComentarios_Lineas_IdiomasDataTable()
        MyBase.Tables.Add(Me.tableGrupoComentarios_Lineas_Idiomas)
        Me.tableVistaJalsavelndaAlergenos = New VistaJalsavelndaAlergenosDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaAlergenos)
        Me.tableVistaJalsavelndaDepAsociadosPerfil = New VistaJalsavelndaDepAsociadosPerfilDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaDepAsociadosPerfil)
        Me.tableVistaJalsavelndaSuplementos = New VistaJalsavelndaSuplementosDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaSuplementos)
        Me.tableProprocionesJalsavelnda = New ProprocionesJalsavelndaDataTable()
        MyBase.Tables.Add(Me.tableProprocionesJalsavelnda)
    End Sub

    ''' <summary>
    ''' Handler for collection changes: only a Remove action reruns InitVars, while Add and Refresh
    ''' actions fall through and do nothing. For example, removing ProprocionesJalsavelnda from
    ''' Tables calls InitVars once, and adding a table back does not call it here.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaArticulosPerfilDataTable. e gives the row
    ''' already typed as VistaJalsavelndaArticulosPerfilRow together with its DataRowAction, so a
    ''' handler needs no cast from DataRow.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaArticulosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaArticulosPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler type for the four row events of VistaJalsavelndaDepartamentosPerfilDataTable. That
    ''' table's OnRow overrides raise them with the table itself as sender.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaDepartamentosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaDepartamentosPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler type for the four row events declared on VistaJalsavelndaPlatosMenuPerfilDataTable.
    ''' It carries a VistaJalsavelndaPlatosMenuPerfilRow and its action.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaPlatosMenuPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaPlatosMenuPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaGruposDeMenuPerfilDataTable. Its OnRow
    ''' overrides raise them with the table as sender, after the base events.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaGruposDeMenuPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaGruposDeMenuPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler type for the Changing, Changed, Deleting and Deleted row events of
    ''' VistaJalsavelndaComentariosDataTable.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaComentariosRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaComentariosIdiomaDataTable, which raises
    ''' them from its OnRow overrides.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaComentariosIdiomaRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaComentariosIdiomaRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaGruposComentarioDataTable. The sender is
    ''' that table and e carries the typed row.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaGruposComentarioRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaGruposComentarioRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of GrupoComentarios_Lineas_IdiomasDataTable. The sender is
    ''' that table.
    ''' </summary>
    Public Delegate Sub GrupoComentarios_Lineas_IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As GrupoComentarios_Lineas_IdiomasRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaAlergenosDataTable, passing a
    ''' VistaJalsavelndaAlergenosRow and its action.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaAlergenosRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaAlergenosRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaDepAsociadosPerfilDataTable.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaDepAsociadosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaDepAsociadosPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of VistaJalsavelndaSuplementosDataTable.
    ''' </summary>
    Public Delegate Sub VistaJalsavelndaSuplementosRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaSuplementosRowChangeEvent)

    ''' <summary>
    ''' Handler type for the row events of ProprocionesJalsavelndaDataTable. Its handlers receive a
    ''' ProprocionesJalsavelndaRow and the action.
    ''' </summary>
    Public Delegate Sub ProprocionesJalsavelndaRowChangeEventHandler(ByVal sender As Object, ByVal e As ProprocionesJalsavelndaRowChangeEvent)

    Partial Public Class VistaJalsavelndaArticulosPerfilDataTable

        ''' <summary>
        ''' Builds an empty, standalone table with its columns. BeginInit and EndInit bracket
        ''' InitClass, so the table stays in initialization mode while columns are added. Any
        ''' deferred setup is then applied once, after every column exists.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' TableName is set before the columns are built. It is the key Tables uses to find
            ' this table and the element name used when the table is written as XML.
            Me.TableName = "VistaJalsavelndaArticulosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Creates an empty typed table that takes the name and settings of another table, without
        ''' copying its columns or rows. The source must belong to a DataSet: each comparison below
        ''' reads table.DataSet, and a table with no DataSet makes those reads throw
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source set's value. For
            ' example, a source table set to True inside a set that is False gives True here. When
            ' both agree nothing is assigned, and this table follows the set it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. A source table on es-ES in a set on
            ' es-ES counts as equal and nothing is copied. A source table on es-ES in a set on
            ' en-US copies es-ES onto this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace follows the same rule: it is copied only when it differs from the
            ' source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied with no comparison, whatever the set holds.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is the number of rows the table reserves room for before it grows.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each Column property hands out the DataColumn kept in a field. Callers and the row class
        ''' can then index a row by column object instead of by name, and the row's typed properties
        ''' all reach their cells through these accessors.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Cod_Articulo is read by the row class as Decimal.
        ''' </summary>
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Posicion_Pantalla, also read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property Posicion_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion_Pantalla
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is the first String column the row reads. A DBNull here makes the row's
        ''' getter throw rather than return Nothing.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Cod_Depto_Venta is read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        ''' <summary>
        ''' PVP1Column to PVP5Column are five numbered columns of the same kind. The row exposes
        ''' each one as a Decimal property with the matching name.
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
        ''' CodigoAsocPerfilSuplementos is read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property CodigoAsocPerfilSuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocPerfilSuplementos
            End Get
        End Property

        ''' <summary>
        ''' Cod_Perfil_Comentario is read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property Cod_Perfil_ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Perfil_Comentario
            End Get
        End Property

        ''' <summary>
        ''' TieneAlergenos is one of the Boolean columns, and the row returns it as Boolean.
        ''' </summary>
        Public ReadOnly Property TieneAlergenosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneAlergenos
            End Get
        End Property

        ''' <summary>
        ''' Dto1Column to Dto5Column form a second numbered set of five. The row reads each one as
        ''' Decimal.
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
        ''' Ruta_Grafico is read by the row as String.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        ''' <summary>
        ''' CodigoAsocMenu is read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property CodigoAsocMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocMenu
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Ampliada is read by the row as String.
        ''' </summary>
        Public ReadOnly Property Descripcion_AmpliadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada
            End Get
        End Property

        ''' <summary>
        ''' TieneProporciones and AplicarDtosDelArticuloEn_Proporciones below are both read by the
        ''' row as Boolean.
        ''' </summary>
        Public ReadOnly Property TieneProporcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneProporciones
            End Get
        End Property

        Public ReadOnly Property AplicarDtosDelArticuloEn_ProporcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Proporciones
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Adicional is read by the row as String.
        ''' </summary>
        Public ReadOnly Property Descripcion_AdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Adicional
            End Get
        End Property

        ''' <summary>
        ''' PerfilComentarios_SyleNex is read as Decimal, and RutaGrafico_SyleNex below is read as
        ''' String.
        ''' </summary>
        Public ReadOnly Property PerfilComentarios_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilComentarios_SyleNex
            End Get
        End Property

        Public ReadOnly Property RutaGrafico_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaGrafico_SyleNex
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids. It returns Rows.Count, so
        ''' an empty table gives 0, and rows marked Deleted but not yet accepted still count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException from Rows before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaArticulosPerfilRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaArticulosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Declared with the typed handler, so a subscriber receives a
        ''' VistaJalsavelndaArticulosPerfilRow and its action instead of a plain DataRow.
        ''' </summary>
        Public Event VistaJalsavelndaArticulosPerfilRowChanging As VistaJalsavelndaArticulosPerfilRowChangeEventHandler
    End Class

    Partial Public Class VistaJalsavelndaArticulosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor. Each property below then reaches its
        ''' DataColumn through the typed accessors, with no per-call cast or name lookup.
        ''' </summary>
        Private tableVistaJalsavelndaArticulosPerfil As VistaJalsavelndaArticulosPerfilDataTable

        ''' <summary>
        ''' Rows are created by their table through a DataRowBuilder. MyBase.New(rb) binds the row
        ''' to that table first, so Me.Table is already set when the next line casts it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table that is not a
            ' VistaJalsavelndaArticulosPerfilDataTable.
            Me.tableVistaJalsavelndaArticulosPerfil = CType(Me.Table,VistaJalsavelndaArticulosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Typed access to Perfil. The getter relies on the cast failing for DBNull: a null cell
        ''' makes CType throw InvalidCastException, which is rethrown as StrongTypingException
        ''' naming column and table, with the original as inner exception. Testing DataRow.IsNull
        ''' with PerfilColumn first avoids it. The setter writes through the row indexer, so
        ''' ColumnChanging and ColumnChanged fire as for any untyped write.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for Cod_Articulo. The setter takes a Decimal, so it cannot store DBNull: in
        ''' VB, row.Cod_Articulo = Nothing stores 0.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Posicion_Pantalla reads and writes like Perfil. A null cell surfaces as
        ''' StrongTypingException on read.
        ''' </summary>
        Public Property Posicion_Pantalla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Posicion_PantallaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion_Pantalla' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Posicion_PantallaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For a String column the cast from DBNull still throws. A null Descripcion therefore
        ''' raises StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Depto_Venta follows the Decimal pattern: it throws on DBNull when read and cannot
        ''' store DBNull when written.
        ''' </summary>
        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 to PVP5 below share this shape, each bound to its own column. Reading one that
        ''' holds DBNull throws StrongTypingException naming that column, e.g. 'PVP3'.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2, bound to PVP2Column with the same DBNull rule on read.
        ''' </summary>
        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3, bound to PVP3Column. Assigning Nothing stores 0.
        ''' </summary>
        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4, bound to PVP4Column.
        ''' </summary>
        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5, bound to PVP5Column, the last of the five.
        ''' </summary>
        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CodigoAsocPerfilSuplementos is read as Decimal. A DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property CodigoAsocPerfilSuplementos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.CodigoAsocPerfilSuplementosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocPerfilSuplementos' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.CodigoAsocPerfilSuplementosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Perfil_Comentario uses the same Decimal read and write.
        ''' </summary>
        Public Property Cod_Perfil_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Cod_Perfil_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Perfil_Comentario' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Cod_Perfil_ComentarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column: a DBNull cell throws on read. Setting Nothing stores False, because
        ''' Nothing converts to the Boolean default.
        ''' </summary>
        Public Property TieneAlergenos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.TieneAlergenosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TieneAlergenos' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.TieneAlergenosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1 to Dto5 below repeat the Decimal pattern, each tied to its own numbered column.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto2, bound to Dto2Column.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto3, bound to Dto3Column. A null cell throws on read.
        ''' </summary>
        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto4, bound to Dto4Column.
        ''' </summary>
        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto5, bound to Dto5Column, the last of the five.
        ''' </summary>
        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Dto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruta_Grafico is read as a String. A DBNull cell throws StrongTypingException instead of
        ''' giving Nothing.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Ruta_GraficoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodigoAsocMenu is read and written as Decimal.
        ''' </summary>
        Public Property CodigoAsocMenu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.CodigoAsocMenuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocMenu' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.CodigoAsocMenuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Ampliada is a String. DBNull throws on read.
        ''' </summary>
        Public Property Descripcion_Ampliada() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Descripcion_AmpliadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Descripcion_AmpliadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TieneProporciones is Boolean. Setting Nothing stores False, and a DBNull cell throws on
        ''' read.
        ''' </summary>
        Public Property TieneProporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.TieneProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TieneProporciones' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.TieneProporcionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AplicarDtosDelArticuloEn_Proporciones is Boolean, with the same DBNull behavior on read.
        ''' </summary>
        Public Property AplicarDtosDelArticuloEn_Proporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.AplicarDtosDelArticuloEn_ProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Proporciones' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.AplicarDtosDelArticuloEn_ProporcionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Adicional is read as String.
        ''' </summary>
        Public Property Descripcion_Adicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.Descripcion_AdicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Adicional' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.Descripcion_AdicionalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PerfilComentarios_SyleNex is read as Decimal. Assigning Nothing stores 0.
        ''' </summary>
        Public Property PerfilComentarios_SyleNex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.PerfilComentarios_SyleNexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilComentarios_SyleNex' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.PerfilComentarios_SyleNexColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaGrafico_SyleNex is read as String. A DBNull cell throws like the other String
        ''' properties.
        ''' </summary>
        Public Property RutaGrafico_SyleNex() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaArticulosPerfil.RutaGrafico_SyleNexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaGrafico_SyleNex' in table 'VistaJalsavelndaArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaArticulosPerfil.RutaGrafico_SyleNexColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed row events of VistaJalsavelndaArticulosPerfilDataTable. It holds
    ''' the row and the action, both set in the constructor and exposed only through read-only
    ''' properties, so one handler cannot change what the next handler sees.
    ''' </summary>
    Public Class VistaJalsavelndaArticulosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Set once by the constructor and never reassigned.
        ''' </summary>
        Private eventRow As VistaJalsavelndaArticulosPerfilRow

        ''' <summary>
        ''' The kind of change as a DataRowAction, e.g. Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed. A Nothing row is accepted and is reported
        ''' back by Row.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaArticulosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaArticulosPerfilRow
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

    Partial Public Class VistaJalsavelndaDepartamentosPerfilDataTable

        ''' <summary>
        ''' Same accessor pattern for VistaJalsavelndaDepartamentosPerfilDataTable. The column
        ''' behind each property is created in InitClass below and rebound by InitVars after a
        ''' clone.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Posicion is a Decimal column. The row offers IsPosicionNull to test it before reading.
        ''' </summary>
        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        ''' <summary>
        ''' Cod_Departamento is a String column, unlike the Decimal code columns elsewhere in this
        ''' set.
        ''' </summary>
        Public ReadOnly Property Cod_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Ruta_Grafico is a String column.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        ''' <summary>
        ''' Con_Subdepartamentos is the only Boolean column in this table.
        ''' </summary>
        Public ReadOnly Property Con_SubdepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Subdepartamentos
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from property grids. It equals Rows.Count, including
        ''' deleted rows that are not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds each row of this table as
        ''' VistaJalsavelndaDepartamentosPerfilRow. An out-of-range index throws
        ''' IndexOutOfRangeException before the cast.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaDepartamentosPerfilRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaDepartamentosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging, after the base RowChanging event and before a change to a row
        ''' is applied.
        ''' </summary>
        Public Event VistaJalsavelndaDepartamentosPerfilRowChanging As VistaJalsavelndaDepartamentosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event and once the change has been
        ''' applied.
        ''' </summary>
        Public Event VistaJalsavelndaDepartamentosPerfilRowChanged As VistaJalsavelndaDepartamentosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted.
        ''' </summary>
        Public Event VistaJalsavelndaDepartamentosPerfilRowDeleting As VistaJalsavelndaDepartamentosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked deleted. At that point the typed
        ''' properties read the Current version, which a deleted row lacks, so they throw
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Event VistaJalsavelndaDepartamentosPerfilRowDeleted As VistaJalsavelndaDepartamentosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built by NewVistaJalsavelndaDepartamentosPerfilRow. Rows.Add throws
        ''' ArgumentException if the row already belongs to this table's Rows or to another table.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaDepartamentosPerfilRow(ByVal row As VistaJalsavelndaDepartamentosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values go in by position through ItemArray, so
        ''' their order must match the column order InitClass creates: Perfil, Posicion,
        ''' Cod_Departamento, Descripcion, Ruta_Grafico, Con_Subdepartamentos. For example,
        ''' arguments 3, 10, "D01", "Drinks", "d.png", True put 3 in Perfil and True in
        ''' Con_Subdepartamentos. Reordering the columns in InitClass would shift values into the
        ''' wrong columns or make a conversion fail.
        ''' </summary>
        Public Overloads Function AddVistaJalsavelndaDepartamentosPerfilRow(ByVal Perfil As Decimal, ByVal Posicion As Decimal, ByVal Cod_Departamento As String, ByVal Descripcion As String, ByVal Ruta_Grafico As String, ByVal Con_Subdepartamentos As Boolean) As VistaJalsavelndaDepartamentosPerfilRow
            ' The new row is detached and stays out of Rows while its values are filled in.
            Dim rowVistaJalsavelndaDepartamentosPerfilRow As VistaJalsavelndaDepartamentosPerfilRow = CType(Me.NewRow,VistaJalsavelndaDepartamentosPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Posicion, Cod_Departamento, Descripcion, Ruta_Grafico, Con_Subdepartamentos}
            ' Each parameter already has its column's type, so assigning ItemArray here cannot
            ' fail on conversion.
            rowVistaJalsavelndaDepartamentosPerfilRow.ItemArray = columnValuesArray
            ' The row is added only after all values are set, so the Add notifications see a
            ' complete row, once, with DataRowAction.Add.
            Me.Rows.Add(rowVistaJalsavelndaDepartamentosPerfilRow)
            Return rowVistaJalsavelndaDepartamentosPerfilRow
        End Function

        ''' <summary>
        ''' Typed copy of the schema with no rows. MyBase.Clone builds the copy through
        ''' CreateInstance and copies the columns into it. InitVars then points the clone's column
        ''' fields at its own columns by name, so its typed accessors read the clone's columns and
        ''' not this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaDepartamentosPerfilDataTable = CType(MyBase.Clone,VistaJalsavelndaDepartamentosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy produce this typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaDepartamentosPerfilDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name to the current Columns. A name that is not found gives
        ''' Nothing, and typed access through that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnCon_Subdepartamentos = MyBase.Columns("Con_Subdepartamentos")
        End Sub

        ''' <summary>
        ''' Creates the six columns, each with no expression and mapped as an XML element, in the
        ''' fixed order that the positional ItemArray of AddVistaJalsavelndaDepartamentosPerfilRow
        ''' relies on. The names must match those that InitVars looks up.
        ''' </summary>
        Private Sub InitClass()
            ' The column is created without a default value, so a fresh row holds DBNull here
            ' until a value is set.
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnCon_Subdepartamentos = New Global.System.Data.DataColumn("Con_Subdepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_Subdepartamentos)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows until it is passed to
        ''' AddVistaJalsavelndaDepartamentosPerfilRow.
        ''' </summary>
        Public Function NewVistaJalsavelndaDepartamentosPerfilRow() As VistaJalsavelndaDepartamentosPerfilRow
            Return CType(Me.NewRow,VistaJalsavelndaDepartamentosPerfilRow)
        End Function

        ''' <summary>
        ''' Called by the base for each row it creates, including rows from NewRow and rows made
        ''' while loading. This is what makes every row here the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaDepartamentosPerfilRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base the row class. The base uses it when building arrays of rows, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaDepartamentosPerfilRow)
        End Function

        ''' <summary>
        ''' The base runs first and raises the plain RowChanged event, then the typed event fires
        ''' with the same row and action. Untyped subscribers therefore hear of a change before
        ''' typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaDepartamentosPerfilRowChanged(Me, New VistaJalsavelndaDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for the notice before a change. An exception thrown by a handler propagates
        ''' out, and the pending change is not applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaDepartamentosPerfilRowChanging(Me, New VistaJalsavelndaDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleted event fires first, then the typed event. e.Action here is Delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaDepartamentosPerfilRowDeleted(Me, New VistaJalsavelndaDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleting event fires first, then the typed event, both before the row's
        ''' state becomes Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaDepartamentosPerfilRowDeleting(Me, New VistaJalsavelndaDepartamentosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepartamentosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of Rows entirely instead of marking it Deleted, so a later adapter
        ''' update sees no deletion for it. Calling the row's Delete records one instead.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaDepartamentosPerfilRow(ByVal row As VistaJalsavelndaDepartamentosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaDepartamentosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor for use by every property below.
        ''' </summary>
        Private tableVistaJalsavelndaDepartamentosPerfil As VistaJalsavelndaDepartamentosPerfilDataTable

        ''' <summary>
        ''' The base constructor binds the row to its table, so the cast of Me.Table right after
        ''' already sees the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaDepartamentosPerfil = CType(Me.Table,VistaJalsavelndaDepartamentosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Perfil is read as Decimal. A DBNull cell raises StrongTypingException naming column and
        ''' table, and a write goes through the indexer like any untyped write.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepartamentosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaJalsavelndaDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepartamentosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Posicion follows the same rule. Call IsPosicionNull first when the cell may be empty.
        ''' </summary>
        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepartamentosPerfil.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'VistaJalsavelndaDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepartamentosPerfil.PosicionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Departamento is a String. Its getter throws on DBNull instead of returning Nothing.
        ''' </summary>
        Public Property Cod_Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepartamentosPerfil.Cod_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento' in table 'VistaJalsavelndaDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepartamentosPerfil.Cod_DepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String. IsDescripcionNull below tests it without triggering the
        ''' exception.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepartamentosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepartamentosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruta_Grafico is a String with the DBNull-to-StrongTypingException rule.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepartamentosPerfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'VistaJalsavelndaDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepartamentosPerfil.Ruta_GraficoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Con_Subdepartamentos is Boolean. Setting Nothing stores False.
        ''' </summary>
        Public Property Con_Subdepartamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepartamentosPerfil.Con_SubdepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Subdepartamentos' in table 'VistaJalsavelndaDepartamentosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepartamentosPerfil.Con_SubdepartamentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when Posicion holds DBNull, so callers can skip the throwing getter. For
        ''' example, a row fresh from NewVistaJalsavelndaDepartamentosPerfilRow returns True,
        ''' because InitClass gives the column no default.
        ''' </summary>
        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaDepartamentosPerfil.PosicionColumn)
        End Function

        ''' <summary>
        ''' Same test for Descripcion. It is True on a new row until a value, even
        ''' Nothing-converted, is written.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaDepartamentosPerfil.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event data for the typed row events of VistaJalsavelndaDepartamentosPerfilDataTable. The
    ''' OnRow overrides build one per notification from e.Row and e.Action.
    ''' </summary>
    Public Class VistaJalsavelndaDepartamentosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row from the underlying event, the same object reference.
        ''' </summary>
        Private eventRow As VistaJalsavelndaDepartamentosPerfilRow

        ''' <summary>
        ''' The DataRowAction passed on from the underlying event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaJalsavelndaDepartamentosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaDepartamentosPerfilRow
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

    Partial Public Class VistaJalsavelndaPlatosMenuPerfilDataTable

        ''' <summary>
        ''' Same construction as the other typed tables: the name is set first, then InitClass runs
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaPlatosMenuPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and settings of an existing table that is inside a DataSet.
        ''' table.DataSet must not be Nothing, and only values that differ from the set's are
        ''' assigned, apart from Prefix and MinimumCapacity.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared as strings, and equal names mean nothing is copied.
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
        ''' Column accessors for VistaJalsavelndaPlatosMenuPerfilDataTable. The row class reads its
        ''' cells through them.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property CodigoMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoMenu
            End Get
        End Property

        ''' <summary>
        ''' Linea and IndexGrupo are read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IndexGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndexGrupo
            End Get
        End Property

        ''' <summary>
        ''' CodPLU is read by the row as Decimal.
        ''' </summary>
        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        ''' <summary>
        ''' Suplemento1Column to Suplemento5Column are five numbered columns read as Decimal. The
        ''' row reads each one through its own accessor, so the order in which they are declared has
        ''' no effect on which value is returned.
        ''' </summary>
        Public ReadOnly Property Suplemento1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento1
            End Get
        End Property

        Public ReadOnly Property Suplemento2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento2
            End Get
        End Property

        Public ReadOnly Property Suplemento3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento3
            End Get
        End Property

        Public ReadOnly Property Suplemento5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento5
            End Get
        End Property

        Public ReadOnly Property Suplemento4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento4
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Ampliada and Descripcion below are read as String.
        ''' </summary>
        Public ReadOnly Property Descripcion_AmpliadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        ''' <summary>
        ''' TieneAlergenos is Boolean as seen by the row.
        ''' </summary>
        Public ReadOnly Property TieneAlergenosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneAlergenos
            End Get
        End Property

        ''' <summary>
        ''' PerfilComentarios_Jalsavelnda and PerfilComentarios_SyleNex are separate columns, both
        ''' read as Decimal.
        ''' </summary>
        Public ReadOnly Property PerfilComentarios_JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilComentarios_Jalsavelnda
            End Get
        End Property

        Public ReadOnly Property Descripcion_AdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Adicional
            End Get
        End Property

        Public ReadOnly Property PerfilComentarios_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilComentarios_SyleNex
            End Get
        End Property

        Public ReadOnly Property RutaGrafico_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaGrafico_SyleNex
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids by Browsable(false). It equals Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based indexer. An out-of-range index throws from Rows before the cast.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaPlatosMenuPerfilRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaPlatosMenuPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change to a row of this table.
        ''' </summary>
        Public Event VistaJalsavelndaPlatosMenuPerfilRowChanging As VistaJalsavelndaPlatosMenuPerfilRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change to a row of this table.
        ''' </summary>
        Public Event VistaJalsavelndaPlatosMenuPerfilRowChanged As VistaJalsavelndaPlatosMenuPerfilRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a row of this table is deleted.
        ''' </summary>
        Public Event VistaJalsavelndaPlatosMenuPerfilRowDeleting As VistaJalsavelndaPlatosMenuPerfilRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a row is deleted. Reading the row's current values at that point
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Event VistaJalsavelndaPlatosMenuPerfilRowDeleted As VistaJalsavelndaPlatosMenuPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. Rows.Add throws ArgumentException if the row already belongs
        ''' to a table's Rows.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaPlatosMenuPerfilRow(ByVal row As VistaJalsavelndaPlatosMenuPerfilRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaPlatosMenuPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once for the properties below.
        ''' </summary>
        Private tableVistaJalsavelndaPlatosMenuPerfil As VistaJalsavelndaPlatosMenuPerfilDataTable

        ''' <summary>
        ''' The base binds the row to its table first, then the table reference is cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaPlatosMenuPerfil = CType(Me.Table,VistaJalsavelndaPlatosMenuPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Perfil is read as Decimal. DBNull on read becomes StrongTypingException naming 'Perfil'
        ''' and this table.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is Decimal with the same rule.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IndexGrupo is Decimal and is read and written like Perfil.
        ''' </summary>
        Public Property IndexGrupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.IndexGrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndexGrupo' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.IndexGrupoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodPLU is Decimal. Assigning Nothing stores 0.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.CodPLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPLU' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Suplemento1 is the first of five sibling properties below, each tied to its own column,
        ''' so reading one that holds DBNull names that column in the exception.
        ''' </summary>
        Public Property Suplemento1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento1' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Suplemento2, bound to Suplemento2Column.
        ''' </summary>
        Public Property Suplemento2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento2' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Suplemento3, bound to Suplemento3Column.
        ''' </summary>
        Public Property Suplemento3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento3' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Suplemento5, bound to Suplemento5Column.
        ''' </summary>
        Public Property Suplemento5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento5' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Suplemento4, bound to Suplemento4Column.
        ''' </summary>
        Public Property Suplemento4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento4' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Suplemento4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Ampliada is a String. A null cell throws rather than returning Nothing.
        ''' </summary>
        Public Property Descripcion_Ampliada() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Descripcion_AmpliadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Descripcion_AmpliadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String with the same rule.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruta_Grafico is a String.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Ruta_GraficoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TieneAlergenos is Boolean. Setting Nothing stores False.
        ''' </summary>
        Public Property TieneAlergenos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.TieneAlergenosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TieneAlergenos' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.TieneAlergenosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PerfilComentarios_Jalsavelnda is Decimal. Setting Nothing stores 0.
        ''' </summary>
        Public Property PerfilComentarios_Jalsavelnda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.PerfilComentarios_JalsavelndaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilComentarios_Jalsavelnda' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.PerfilComentarios_JalsavelndaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Adicional is a String.
        ''' </summary>
        Public Property Descripcion_Adicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Descripcion_AdicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Adicional' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.Descripcion_AdicionalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PerfilComentarios_SyleNex is Decimal.
        ''' </summary>
        Public Property PerfilComentarios_SyleNex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.PerfilComentarios_SyleNexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilComentarios_SyleNex' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.PerfilComentarios_SyleNexColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaGrafico_SyleNex is a String. DBNull throws StrongTypingException on read.
        ''' </summary>
        Public Property RutaGrafico_SyleNex() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.RutaGrafico_SyleNexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaGrafico_SyleNex' in table 'VistaJalsavelndaPlatosMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaPlatosMenuPerfil.RutaGrafico_SyleNexColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaPlatosMenuPerfilDataTable: a row and an
    ''' action, both fixed at construction.
    ''' </summary>
    Public Class VistaJalsavelndaPlatosMenuPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaPlatosMenuPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps both arguments as given and offers them through read-only properties.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaPlatosMenuPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaPlatosMenuPerfilRow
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

    Partial Public Class VistaJalsavelndaGruposDeMenuPerfilDataTable

        ''' <summary>
        ''' Raised from OnRowDeleting below, after the base RowDeleting event.
        ''' </summary>
        Public Event VistaJalsavelndaGruposDeMenuPerfilRowDeleting As VistaJalsavelndaGruposDeMenuPerfilRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted below, after the base RowDeleted event.
        ''' </summary>
        Public Event VistaJalsavelndaGruposDeMenuPerfilRowDeleted As VistaJalsavelndaGruposDeMenuPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewVistaJalsavelndaGruposDeMenuPerfilRow. Rows.Add rejects a row that
        ''' is already in some table's Rows.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaGruposDeMenuPerfilRow(ByVal row As VistaJalsavelndaGruposDeMenuPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional add: values must follow the column order of InitClass, which is Perfil,
        ''' CodigoAsocMenu, IndiceGrupo, DescripcionDelGrupo, NivelPlato, Grafico, CodGrupo. For
        ''' example, 1, 5, "2", "Starters", "1", "s.png", "G2" stores the text "2" in IndiceGrupo.
        ''' IndiceGrupo, NivelPlato and CodGrupo are String columns, so the caller must turn numeric
        ''' values for them into text.
        ''' </summary>
        Public Overloads Function AddVistaJalsavelndaGruposDeMenuPerfilRow(ByVal Perfil As Decimal, ByVal CodigoAsocMenu As Decimal, ByVal IndiceGrupo As String, ByVal DescripcionDelGrupo As String, ByVal NivelPlato As String, ByVal Grafico As String, ByVal CodGrupo As String) As VistaJalsavelndaGruposDeMenuPerfilRow
            Dim rowVistaJalsavelndaGruposDeMenuPerfilRow As VistaJalsavelndaGruposDeMenuPerfilRow = CType(Me.NewRow,VistaJalsavelndaGruposDeMenuPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, CodigoAsocMenu, IndiceGrupo, DescripcionDelGrupo, NivelPlato, Grafico, CodGrupo}
            ' The parameters already carry their columns' types, so ItemArray performs no
            ' conversion that could fail.
            rowVistaJalsavelndaGruposDeMenuPerfilRow.ItemArray = columnValuesArray
            ' The row is added after filling, so the Add notifications see all seven values.
            Me.Rows.Add(rowVistaJalsavelndaGruposDeMenuPerfilRow)
            Return rowVistaJalsavelndaGruposDeMenuPerfilRow
        End Function

        ''' <summary>
        ''' Same cloning scheme as the other typed tables. The base copies the schema into a
        ''' CreateInstance result, then InitVars rebinds the seven column fields to the copy's
        ''' columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaGruposDeMenuPerfilDataTable = CType(MyBase.Clone,VistaJalsavelndaGruposDeMenuPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy produce this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaGruposDeMenuPerfilDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the seven fields by column name. A name missing from Columns leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCodigoAsocMenu = MyBase.Columns("CodigoAsocMenu")
            Me.columnIndiceGrupo = MyBase.Columns("IndiceGrupo")
            Me.columnDescripcionDelGrupo = MyBase.Columns("DescripcionDelGrupo")
            Me.columnNivelPlato = MyBase.Columns("NivelPlato")
            Me.columnGrafico = MyBase.Columns("Grafico")
            Me.columnCodGrupo = MyBase.Columns("CodGrupo")
        End Sub

        ''' <summary>
        ''' Creates seven columns, two Decimal then five String, in the order that the positional
        ''' add relies on. Each has no expression, no default and element mapping.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCodigoAsocMenu = New Global.System.Data.DataColumn("CodigoAsocMenu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocMenu)
            Me.columnIndiceGrupo = New Global.System.Data.DataColumn("IndiceGrupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceGrupo)
            Me.columnDescripcionDelGrupo = New Global.System.Data.DataColumn("DescripcionDelGrupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionDelGrupo)
            Me.columnNivelPlato = New Global.System.Data.DataColumn("NivelPlato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato)
            Me.columnGrafico = New Global.System.Data.DataColumn("Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrafico)
            Me.columnCodGrupo = New Global.System.Data.DataColumn("CodGrupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. Every column starts as DBNull because no defaults are set.
        ''' </summary>
        Public Function NewVistaJalsavelndaGruposDeMenuPerfilRow() As VistaJalsavelndaGruposDeMenuPerfilRow
            Return CType(Me.NewRow,VistaJalsavelndaGruposDeMenuPerfilRow)
        End Function

        ''' <summary>
        ''' The factory the base uses for each new row, so every row here is a
        ''' VistaJalsavelndaGruposDeMenuPerfilRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaGruposDeMenuPerfilRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base, which uses it for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaGruposDeMenuPerfilRow)
        End Function

        ''' <summary>
        ''' The base RowChanged event fires first, then the typed one with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaGruposDeMenuPerfilRowChanged(Me, New VistaJalsavelndaGruposDeMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposDeMenuPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowChanging event fires first, then the typed one. A handler that throws keeps
        ''' the change from being applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaGruposDeMenuPerfilRowChanging(Me, New VistaJalsavelndaGruposDeMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposDeMenuPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleted event fires first, then
        ''' VistaJalsavelndaGruposDeMenuPerfilRowDeleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaGruposDeMenuPerfilRowDeleted(Me, New VistaJalsavelndaGruposDeMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposDeMenuPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleting event fires first, then
        ''' VistaJalsavelndaGruposDeMenuPerfilRowDeleting.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaGruposDeMenuPerfilRowDeleting(Me, New VistaJalsavelndaGruposDeMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposDeMenuPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row from Rows instead of marking it Deleted, so no deletion is recorded for
        ''' an update.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaGruposDeMenuPerfilRow(ByVal row As VistaJalsavelndaGruposDeMenuPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaGruposDeMenuPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableVistaJalsavelndaGruposDeMenuPerfil As VistaJalsavelndaGruposDeMenuPerfilDataTable

        ''' <summary>
        ''' The base binds the row to its table before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaGruposDeMenuPerfil = CType(Me.Table,VistaJalsavelndaGruposDeMenuPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Perfil is read as Decimal. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaJalsavelndaGruposDeMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodigoAsocMenu is read as Decimal with the same rule.
        ''' </summary>
        Public Property CodigoAsocMenu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.CodigoAsocMenuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocMenu' in table 'VistaJalsavelndaGruposDeMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.CodigoAsocMenuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IndiceGrupo is stored as a String, so sorting or comparing on it is textual: "10" comes
        ''' before "2". A DBNull cell throws StrongTypingException on read.
        ''' </summary>
        Public Property IndiceGrupo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.IndiceGrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndiceGrupo' in table 'VistaJalsavelndaGruposDeMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.IndiceGrupoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DescripcionDelGrupo is a String. DBNull throws on read.
        ''' </summary>
        Public Property DescripcionDelGrupo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.DescripcionDelGrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionDelGrupo' in table 'VistaJalsavelndaGruposDeMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.DescripcionDelGrupoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Grafico is a String with the same DBNull rule.
        ''' </summary>
        Public Property Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grafico' in table 'VistaJalsavelndaGruposDeMenuPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposDeMenuPerfil.GraficoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaGruposDeMenuPerfilDataTable. Row and
    ''' action are fixed once built.
    ''' </summary>
    Public Class VistaJalsavelndaGruposDeMenuPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaGruposDeMenuPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given. The OnRow overrides pass e.Row cast to the typed row
        ''' and e.Action.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaGruposDeMenuPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaGruposDeMenuPerfilRow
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

    Partial Public Class VistaJalsavelndaComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaComentariosRow)
        ''' <summary>
        ''' Column fields for this table. InitClass sets them when the table is built and InitVars
        ''' after a clone, and every typed accessor reads them.
        ''' </summary>
        Private columnPerfilComentarios As Global.System.Data.DataColumn
        Private columnCodigo_Grupo As Global.System.Data.DataColumn
        Private columnCodigo_Comentario As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCodigo_Idioma As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table with its five columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaComentarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and settings of a table that belongs to a DataSet. It copies no columns
        ''' or rows.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared as text, so only a differing locale is copied.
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
        ''' PerfilComentarios is exposed for row indexing and expressions. The row reads it as
        ''' Decimal.
        ''' </summary>
        Public ReadOnly Property PerfilComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilComentarios
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Grupo is a Decimal column.
        ''' </summary>
        Public ReadOnly Property Codigo_GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Grupo
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Comentario is a Decimal column.
        ''' </summary>
        Public ReadOnly Property Codigo_ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Comentario
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is the one String column in this table.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Idioma is a Decimal column.
        ''' </summary>
        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
            End Get
        End Property

        ''' <summary>
        ''' Row count for code, hidden from property grids. It includes rows still marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds each row as
        ''' VistaJalsavelndaComentariosRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaComentariosRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaComentariosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice raised from OnRowChanging before a change is applied.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosRowChanging As VistaJalsavelndaComentariosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice raised from OnRowChanged after a change.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosRowChanged As VistaJalsavelndaComentariosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice raised from OnRowDeleting before a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosRowDeleting As VistaJalsavelndaComentariosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice raised from OnRowDeleted after a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosRowDeleted As VistaJalsavelndaComentariosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. A row already in some table's Rows is rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaComentariosRow(ByVal row As VistaJalsavelndaComentariosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema copy with typed fields rebound by InitVars to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaComentariosDataTable = CType(MyBase.Clone,VistaJalsavelndaComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base produce this typed class when it clones or copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaComentariosDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the five fields by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfilComentarios = MyBase.Columns("PerfilComentarios")
            Me.columnCodigo_Grupo = MyBase.Columns("Codigo_Grupo")
            Me.columnCodigo_Comentario = MyBase.Columns("Codigo_Comentario")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
        End Sub

        ''' <summary>
        ''' Creates the columns in the order PerfilComentarios, Codigo_Grupo, Codigo_Comentario,
        ''' Descripcion, Codigo_Idioma: four Decimal and one String, none with a default, so each
        ''' cell of a new row is DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfilComentarios = New Global.System.Data.DataColumn("PerfilComentarios", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios)
            Me.columnCodigo_Grupo = New Global.System.Data.DataColumn("Codigo_Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Grupo)
            Me.columnCodigo_Comentario = New Global.System.Data.DataColumn("Codigo_Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Comentario)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
        End Sub

        ''' <summary>
        ''' Returns a detached row. Its cells are all DBNull until set, which the Is...Null helpers
        ''' of the row report as True.
        ''' </summary>
        Public Function NewVistaJalsavelndaComentariosRow() As VistaJalsavelndaComentariosRow
            Return CType(Me.NewRow,VistaJalsavelndaComentariosRow)
        End Function

        ''' <summary>
        ''' The base calls this for every row it creates, making each one a
        ''' VistaJalsavelndaComentariosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaComentariosRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaComentariosRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaComentariosRowChanged(Me, New VistaJalsavelndaComentariosRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Changing event. An exception from a handler
        ''' stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaComentariosRowChanging(Me, New VistaJalsavelndaComentariosRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaComentariosRowDeleted(Me, New VistaJalsavelndaComentariosRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaComentariosRowDeleting(Me, New VistaJalsavelndaComentariosRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row entirely rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaComentariosRow(ByVal row As VistaJalsavelndaComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaComentariosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableVistaJalsavelndaComentarios As VistaJalsavelndaComentariosDataTable

        ''' <summary>
        ''' The base constructor binds the row, then its table is cast for the properties below.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaComentarios = CType(Me.Table,VistaJalsavelndaComentariosDataTable)
        End Sub
        ''' <summary>
        ''' PerfilComentarios is read as Decimal and throws StrongTypingException on DBNull.
        ''' IsPerfilComentariosNull and SetPerfilComentariosNull below give the null-safe test and
        ''' the way to clear the cell.
        ''' </summary>
        Public Property PerfilComentarios() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaComentarios.PerfilComentariosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilComentarios' in table 'VistaJalsavelndaComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaComentarios.PerfilComentariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the cell is DBNull. Check this before reading PerfilComentarios to avoid
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsPerfilComentariosNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaComentarios.PerfilComentariosColumn)
        End Function

        ''' <summary>
        ''' Clears the cell by storing DBNull, which the Decimal setter cannot do, because assigning
        ''' Nothing there stores 0. Afterwards IsPerfilComentariosNull returns True and the getter
        ''' throws.
        ''' </summary>
        Public Sub SetPerfilComentariosNull()
            Me(Me.tableVistaJalsavelndaComentarios.PerfilComentariosColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Codigo_Grupo is Decimal and follows the same read rule. Use IsCodigo_GrupoNull to test
        ''' it first.
        ''' </summary>
        Public Property Codigo_Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaComentarios.Codigo_GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Grupo' in table 'VistaJalsavelndaComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaComentarios.Codigo_GrupoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Codigo_Grupo holds DBNull, e.g. on a row straight from
        ''' NewVistaJalsavelndaComentariosRow.
        ''' </summary>
        Public Function IsCodigo_GrupoNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaComentarios.Codigo_GrupoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Codigo_Grupo. Writing Nothing through the property would store 0
        ''' instead.
        ''' </summary>
        Public Sub SetCodigo_GrupoNull()
            Me(Me.tableVistaJalsavelndaComentarios.Codigo_GrupoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Codigo_Comentario is Decimal and throws StrongTypingException when the cell is DBNull.
        ''' </summary>
        Public Property Codigo_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaComentarios.Codigo_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Comentario' in table 'VistaJalsavelndaComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaComentarios.Codigo_ComentarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Codigo_Comentario, which never throws.
        ''' </summary>
        Public Function IsCodigo_ComentarioNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaComentarios.Codigo_ComentarioColumn)
        End Function

        ''' <summary>
        ''' Puts DBNull back into Codigo_Comentario, so IsCodigo_ComentarioNull then returns True.
        ''' </summary>
        Public Sub SetCodigo_ComentarioNull()
            Me(Me.tableVistaJalsavelndaComentarios.Codigo_ComentarioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion is a String. Even here a DBNull cell throws rather than returning Nothing,
        ''' so test it with IsDescripcionNull.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaComentarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaComentarios.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Descripcion is DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaComentarios.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Sets Descripcion to DBNull through the row indexer, firing the usual column-change
        ''' events.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableVistaJalsavelndaComentarios.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Codigo_Idioma is Decimal and throws on DBNull.
        ''' </summary>
        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaComentarios.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'VistaJalsavelndaComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaComentarios.Codigo_IdiomaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Codigo_Idioma.
        ''' </summary>
        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaComentarios.Codigo_IdiomaColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_Idioma to DBNull.
        ''' </summary>
        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tableVistaJalsavelndaComentarios.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaComentariosDataTable. The row and action
    ''' cannot be changed after construction.
    ''' </summary>
    Public Class VistaJalsavelndaComentariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaComentariosRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the typed row and action passed from the OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaComentariosRow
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

    Partial Public Class VistaJalsavelndaComentariosIdiomaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaComentariosIdiomaRow)

        ''' <summary>
        ''' Builds the table: the name first, then InitClass inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaComentariosIdioma"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and the differing settings of a table that belongs to a DataSet. A
        ''' source with no DataSet makes the comparisons throw.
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
        ''' Row count, hidden from property grids. It counts rows in any state still held by Rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds
        ''' VistaJalsavelndaComentariosIdiomaRow instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaComentariosIdiomaRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaComentariosIdiomaRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a row change, raised from OnRowChanging.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosIdiomaRowChanging As VistaJalsavelndaComentariosIdiomaRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a row change, raised from OnRowChanged.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosIdiomaRowChanged As VistaJalsavelndaComentariosIdiomaRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosIdiomaRowDeleting As VistaJalsavelndaComentariosIdiomaRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaComentariosIdiomaRowDeleted As VistaJalsavelndaComentariosIdiomaRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. Rows.Add throws if the row already sits in a table.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaComentariosIdiomaRow(ByVal row As VistaJalsavelndaComentariosIdiomaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The base copies the schema into a CreateInstance result, then InitVars runs on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaComentariosIdiomaDataTable = CType(MyBase.Clone,VistaJalsavelndaComentariosIdiomaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes clones and copies come back as this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaComentariosIdiomaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Returns a detached row of this table's schema.
        ''' </summary>
        Public Function NewVistaJalsavelndaComentariosIdiomaRow() As VistaJalsavelndaComentariosIdiomaRow
            Return CType(Me.NewRow,VistaJalsavelndaComentariosIdiomaRow)
        End Function

        ''' <summary>
        ''' Factory the base uses for each row, so every row here is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaComentariosIdiomaRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaComentariosIdiomaRow)
        End Function

        ''' <summary>
        ''' The base RowChanged event fires first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaComentariosIdiomaRowChanged(Me, New VistaJalsavelndaComentariosIdiomaRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosIdiomaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowChanging event fires first, then the typed event. A throwing handler blocks
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaComentariosIdiomaRowChanging(Me, New VistaJalsavelndaComentariosIdiomaRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosIdiomaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleted event fires first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaComentariosIdiomaRowDeleted(Me, New VistaJalsavelndaComentariosIdiomaRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosIdiomaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleting event fires first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaComentariosIdiomaRowDeleting(Me, New VistaJalsavelndaComentariosIdiomaRowChangeEvent(CType(e.Row,VistaJalsavelndaComentariosIdiomaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaComentariosIdiomaRow(ByVal row As VistaJalsavelndaComentariosIdiomaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaComentariosIdiomaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once when the row is built.
        ''' </summary>
        Private tableVistaJalsavelndaComentariosIdioma As VistaJalsavelndaComentariosIdiomaDataTable

        ''' <summary>
        ''' The base binds the row to its table before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaComentariosIdioma = CType(Me.Table,VistaJalsavelndaComentariosIdiomaDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaComentariosIdiomaDataTable, holding a row
    ''' and an action.
    ''' </summary>
    Public Class VistaJalsavelndaComentariosIdiomaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaComentariosIdiomaRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given, read back through Row and Action.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaComentariosIdiomaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaComentariosIdiomaRow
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

    Partial Public Class VistaJalsavelndaGruposComentarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaGruposComentarioRow)

        ''' <summary>
        ''' Column fields for this table, set by InitClass and rebound by InitVars after a clone.
        ''' </summary>
        Private columnPerfilComentarios As Global.System.Data.DataColumn

        Private columnCodigo_Grupo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table and its three columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaGruposComentario"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and differing settings of a table inside a DataSet, without columns or
        ''' rows.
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
        ''' PerfilComentarios is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property PerfilComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilComentarios
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Grupo is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property Codigo_GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Grupo
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is read as String by the row.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds each row as
        ''' VistaJalsavelndaGruposComentarioRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaGruposComentarioRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaGruposComentarioRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change, raised after the base event.
        ''' </summary>
        Public Event VistaJalsavelndaGruposComentarioRowChanging As VistaJalsavelndaGruposComentarioRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change, raised after the base event.
        ''' </summary>
        Public Event VistaJalsavelndaGruposComentarioRowChanged As VistaJalsavelndaGruposComentarioRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaGruposComentarioRowDeleting As VistaJalsavelndaGruposComentarioRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaGruposComentarioRowDeleted As VistaJalsavelndaGruposComentarioRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. It is rejected if already in some table's Rows.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaGruposComentarioRow(ByVal row As VistaJalsavelndaGruposComentarioRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema copy whose typed column fields InitVars points at the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaGruposComentarioDataTable = CType(MyBase.Clone,VistaJalsavelndaGruposComentarioDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this typed class when it clones or copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaGruposComentarioDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the three fields by name. A name missing from Columns leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfilComentarios = MyBase.Columns("PerfilComentarios")
            Me.columnCodigo_Grupo = MyBase.Columns("Codigo_Grupo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Creates PerfilComentarios and Codigo_Grupo as Decimal and Descripcion as String, with no
        ''' defaults, so new rows hold DBNull in each.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfilComentarios = New Global.System.Data.DataColumn("PerfilComentarios", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios)
            Me.columnCodigo_Grupo = New Global.System.Data.DataColumn("Codigo_Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Grupo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It is not in Rows until added.
        ''' </summary>
        Public Function NewVistaJalsavelndaGruposComentarioRow() As VistaJalsavelndaGruposComentarioRow
            Return CType(Me.NewRow,VistaJalsavelndaGruposComentarioRow)
        End Function

        ''' <summary>
        ''' Factory used by the base for every row this table creates.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaGruposComentarioRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaGruposComentarioRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaGruposComentarioRowChanged(Me, New VistaJalsavelndaGruposComentarioRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposComentarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Changing event. A throwing handler cancels
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaGruposComentarioRowChanging(Me, New VistaJalsavelndaGruposComentarioRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposComentarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaGruposComentarioRowDeleted(Me, New VistaJalsavelndaGruposComentarioRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposComentarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaGruposComentarioRowDeleting(Me, New VistaJalsavelndaGruposComentarioRowChangeEvent(CType(e.Row,VistaJalsavelndaGruposComentarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row, so no deletion is recorded for an update.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaGruposComentarioRow(ByVal row As VistaJalsavelndaGruposComentarioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaGruposComentarioRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableVistaJalsavelndaGruposComentario As VistaJalsavelndaGruposComentarioDataTable

        ''' <summary>
        ''' The base binds the row to its table before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaGruposComentario = CType(Me.Table,VistaJalsavelndaGruposComentarioDataTable)
        End Sub

        ''' <summary>
        ''' PerfilComentarios is read as Decimal. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property PerfilComentarios() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposComentario.PerfilComentariosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilComentarios' in table 'VistaJalsavelndaGruposComentario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposComentario.PerfilComentariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Grupo is read as Decimal. Setting Nothing stores 0.
        ''' </summary>
        Public Property Codigo_Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposComentario.Codigo_GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Grupo' in table 'VistaJalsavelndaGruposComentario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposComentario.Codigo_GrupoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String. DBNull throws on read instead of returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaGruposComentario.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaGruposComentario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaGruposComentario.DescripcionColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaGruposComentarioDataTable, fixed at
    ''' construction.
    ''' </summary>
    Public Class VistaJalsavelndaGruposComentarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaGruposComentarioRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaGruposComentarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaGruposComentarioRow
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

    Partial Public Class GrupoComentarios_Lineas_IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of GrupoComentarios_Lineas_IdiomasRow)

        ''' <summary>
        ''' Builds the table: its name first, then InitClass between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "GrupoComentarios_Lineas_Idiomas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and differing settings from a table that belongs to a DataSet. Prefix
        ''' and MinimumCapacity are copied in every case.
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
        ''' Row count for code, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds GrupoComentarios_Lineas_IdiomasRow
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As GrupoComentarios_Lineas_IdiomasRow
            Get
                Return CType(Me.Rows(index),GrupoComentarios_Lineas_IdiomasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change, raised from OnRowChanging.
        ''' </summary>
        Public Event GrupoComentarios_Lineas_IdiomasRowChanging As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change, raised from OnRowChanged.
        ''' </summary>
        Public Event GrupoComentarios_Lineas_IdiomasRowChanged As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion, raised from OnRowDeleting.
        ''' </summary>
        Public Event GrupoComentarios_Lineas_IdiomasRowDeleting As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion, raised from OnRowDeleted.
        ''' </summary>
        Public Event GrupoComentarios_Lineas_IdiomasRowDeleted As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. ArgumentException is thrown if it is already in a table.
        ''' </summary>
        Public Overloads Sub AddGrupoComentarios_Lineas_IdiomasRow(ByVal row As GrupoComentarios_Lineas_IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The base clones the schema through CreateInstance, then InitVars runs on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GrupoComentarios_Lineas_IdiomasDataTable = CType(MyBase.Clone,GrupoComentarios_Lineas_IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base a typed instance for clones and copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GrupoComentarios_Lineas_IdiomasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Returns a detached row of this table's schema.
        ''' </summary>
        Public Function NewGrupoComentarios_Lineas_IdiomasRow() As GrupoComentarios_Lineas_IdiomasRow
            Return CType(Me.NewRow,GrupoComentarios_Lineas_IdiomasRow)
        End Function

        ''' <summary>
        ''' Factory the base uses for each row, so all rows are typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GrupoComentarios_Lineas_IdiomasRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GrupoComentarios_Lineas_IdiomasRow)
        End Function

        ''' <summary>
        ''' The base RowChanged event fires first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowChanged(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowChanging event fires first, then the typed event. An exception from a
        ''' handler stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowChanging(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleted event fires first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowDeleted(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowDeleting event fires first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowDeleting(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row from Rows instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveGrupoComentarios_Lineas_IdiomasRow(ByVal row As GrupoComentarios_Lineas_IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class GrupoComentarios_Lineas_IdiomasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableGrupoComentarios_Lineas_Idiomas As GrupoComentarios_Lineas_IdiomasDataTable

        ''' <summary>
        ''' The base binds the row before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGrupoComentarios_Lineas_Idiomas = CType(Me.Table,GrupoComentarios_Lineas_IdiomasDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed events of GrupoComentarios_Lineas_IdiomasDataTable.
    ''' </summary>
    Public Class GrupoComentarios_Lineas_IdiomasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As GrupoComentarios_Lineas_IdiomasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed.
        ''' </summary>
        Public Sub New(ByVal row As GrupoComentarios_Lineas_IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As GrupoComentarios_Lineas_IdiomasRow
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

    Partial Public Class VistaJalsavelndaAlergenosDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaAlergenosRow)

        ''' <summary>
        ''' Column fields for this table, set by InitClass when built and by InitVars after a clone.
        ''' </summary>
        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnCod_Alergia As Global.System.Data.DataColumn

        Private columnCodigo_Idioma As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnRuta_Icono As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table and its five columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaAlergenos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and differing settings of a table that belongs to a DataSet.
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
        ''' Cod_Articulo is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Cod_Alergia is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property Cod_AlergiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Alergia
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Idioma is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is read as String by the row.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Ruta_Icono is read as String by the row.
        ''' </summary>
        Public ReadOnly Property Ruta_IconoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Icono
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds VistaJalsavelndaAlergenosRow
        ''' instances. A bad index throws first.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaAlergenosRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaAlergenosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change.
        ''' </summary>
        Public Event VistaJalsavelndaAlergenosRowChanging As VistaJalsavelndaAlergenosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change.
        ''' </summary>
        Public Event VistaJalsavelndaAlergenosRowChanged As VistaJalsavelndaAlergenosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaAlergenosRowDeleting As VistaJalsavelndaAlergenosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaAlergenosRowDeleted As VistaJalsavelndaAlergenosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. It is rejected if it already belongs to a table's Rows.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaAlergenosRow(ByVal row As VistaJalsavelndaAlergenosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema copy with column fields rebound to the copy by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaAlergenosDataTable = CType(MyBase.Clone,VistaJalsavelndaAlergenosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base build this typed class for clones and copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaAlergenosDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the five fields by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnCod_Alergia = MyBase.Columns("Cod_Alergia")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnRuta_Icono = MyBase.Columns("Ruta_Icono")
        End Sub

        ''' <summary>
        ''' Creates Cod_Articulo, Cod_Alergia and Codigo_Idioma as Decimal, then Descripcion and
        ''' Ruta_Icono as String. None has a default, so each cell of a new row is DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnCod_Alergia = New Global.System.Data.DataColumn("Cod_Alergia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Alergia)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnRuta_Icono = New Global.System.Data.DataColumn("Ruta_Icono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Icono)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It is not in Rows until added.
        ''' </summary>
        Public Function NewVistaJalsavelndaAlergenosRow() As VistaJalsavelndaAlergenosRow
            Return CType(Me.NewRow,VistaJalsavelndaAlergenosRow)
        End Function

        ''' <summary>
        ''' Factory used by the base for every row of this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaAlergenosRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaAlergenosRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaAlergenosRowChanged(Me, New VistaJalsavelndaAlergenosRowChangeEvent(CType(e.Row,VistaJalsavelndaAlergenosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Changing event. A throwing handler cancels
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaAlergenosRowChanging(Me, New VistaJalsavelndaAlergenosRowChangeEvent(CType(e.Row,VistaJalsavelndaAlergenosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaAlergenosRowDeleted(Me, New VistaJalsavelndaAlergenosRowChangeEvent(CType(e.Row,VistaJalsavelndaAlergenosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaAlergenosRowDeleting(Me, New VistaJalsavelndaAlergenosRowChangeEvent(CType(e.Row,VistaJalsavelndaAlergenosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaAlergenosRow(ByVal row As VistaJalsavelndaAlergenosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaAlergenosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableVistaJalsavelndaAlergenos As VistaJalsavelndaAlergenosDataTable

        ''' <summary>
        ''' The base binds the row to its table before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaAlergenos = CType(Me.Table,VistaJalsavelndaAlergenosDataTable)
        End Sub

        ''' <summary>
        ''' Cod_Articulo is read as Decimal. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaAlergenos.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaJalsavelndaAlergenos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaAlergenos.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Alergia is read as Decimal with the same rule.
        ''' </summary>
        Public Property Cod_Alergia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaAlergenos.Cod_AlergiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Alergia' in table 'VistaJalsavelndaAlergenos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaAlergenos.Cod_AlergiaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Idioma is read as Decimal. Setting Nothing stores 0.
        ''' </summary>
        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaAlergenos.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'VistaJalsavelndaAlergenos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaAlergenos.Codigo_IdiomaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String. DBNull throws on read.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaAlergenos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaAlergenos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaAlergenos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruta_Icono is a String. DBNull throws on read instead of returning Nothing.
        ''' </summary>
        Public Property Ruta_Icono() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaAlergenos.Ruta_IconoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Icono' in table 'VistaJalsavelndaAlergenos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaAlergenos.Ruta_IconoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaAlergenosDataTable, fixed at
    ''' construction.
    ''' </summary>
    Public Class VistaJalsavelndaAlergenosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaAlergenosRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaAlergenosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaAlergenosRow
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

    Partial Public Class VistaJalsavelndaDepAsociadosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaDepAsociadosPerfilRow)

        ''' <summary>
        ''' Column fields for this table, set by InitClass and rebound by InitVars after a clone.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnSubDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table and its five columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaDepAsociadosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and differing settings of a table inside a DataSet, without columns or
        ''' rows.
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
        ''' Perfil is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Departamento is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        ''' <summary>
        ''' SubDepartamento is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property SubDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is read as String by the row.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Ruta_Grafico is read as String by the row.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds
        ''' VistaJalsavelndaDepAsociadosPerfilRow instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaDepAsociadosPerfilRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaDepAsociadosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change.
        ''' </summary>
        Public Event VistaJalsavelndaDepAsociadosPerfilRowChanging As VistaJalsavelndaDepAsociadosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change.
        ''' </summary>
        Public Event VistaJalsavelndaDepAsociadosPerfilRowChanged As VistaJalsavelndaDepAsociadosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaDepAsociadosPerfilRowDeleting As VistaJalsavelndaDepAsociadosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaDepAsociadosPerfilRowDeleted As VistaJalsavelndaDepAsociadosPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. Rows.Add rejects a row already held by a table.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaDepAsociadosPerfilRow(ByVal row As VistaJalsavelndaDepAsociadosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema copy whose typed fields InitVars rebinds to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaDepAsociadosPerfilDataTable = CType(MyBase.Clone,VistaJalsavelndaDepAsociadosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base build this typed class for clones and copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaDepAsociadosPerfilDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the five fields by column name. A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnSubDepartamento = MyBase.Columns("SubDepartamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
        End Sub

        ''' <summary>
        ''' Creates Perfil, Departamento and SubDepartamento as Decimal, then Descripcion and
        ''' Ruta_Grafico as String, all without defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnSubDepartamento = New Global.System.Data.DataColumn("SubDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row.
        ''' </summary>
        Public Function NewVistaJalsavelndaDepAsociadosPerfilRow() As VistaJalsavelndaDepAsociadosPerfilRow
            Return CType(Me.NewRow,VistaJalsavelndaDepAsociadosPerfilRow)
        End Function

        ''' <summary>
        ''' Factory the base calls for each row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaDepAsociadosPerfilRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaDepAsociadosPerfilRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaDepAsociadosPerfilRowChanged(Me, New VistaJalsavelndaDepAsociadosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Changing event. A handler that throws stops
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaDepAsociadosPerfilRowChanging(Me, New VistaJalsavelndaDepAsociadosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaDepAsociadosPerfilRowDeleted(Me, New VistaJalsavelndaDepAsociadosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaDepAsociadosPerfilRowDeleting(Me, New VistaJalsavelndaDepAsociadosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaDepAsociadosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row from Rows instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaDepAsociadosPerfilRow(ByVal row As VistaJalsavelndaDepAsociadosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaDepAsociadosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableVistaJalsavelndaDepAsociadosPerfil As VistaJalsavelndaDepAsociadosPerfilDataTable

        ''' <summary>
        ''' The base binds the row before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaDepAsociadosPerfil = CType(Me.Table,VistaJalsavelndaDepAsociadosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Perfil is read as Decimal. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaJalsavelndaDepAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Departamento is read as Decimal with the same rule.
        ''' </summary>
        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'VistaJalsavelndaDepAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.DepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubDepartamento is read as Decimal. Setting Nothing stores 0.
        ''' </summary>
        Public Property SubDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.SubDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDepartamento' in table 'VistaJalsavelndaDepAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.SubDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String. DBNull throws on read.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaDepAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruta_Grafico is a String. DBNull throws on read.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'VistaJalsavelndaDepAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaDepAsociadosPerfil.Ruta_GraficoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaDepAsociadosPerfilDataTable.
    ''' </summary>
    Public Class VistaJalsavelndaDepAsociadosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaDepAsociadosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaDepAsociadosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaDepAsociadosPerfilRow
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

    Partial Public Class VistaJalsavelndaSuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaSuplementosRow)

        ''' <summary>
        ''' Thirteen column fields, set by InitClass when the table is built and by InitVars after a
        ''' clone.
        ''' </summary>
        Private columnCodigoPerfilSupl As Global.System.Data.DataColumn

        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDescripcion_Adicional As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada As Global.System.Data.DataColumn

        Private columnRutaGrafico_SyleNex As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Private columnSuplemento_Incluido As Global.System.Data.DataColumn

        Private columnSumarPrecioAlAnyadir As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table and its thirteen columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaSuplementos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and differing settings of a table inside a DataSet. The source must have
        ''' a DataSet.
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
        ''' CodigoPerfilSupl is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property CodigoPerfilSuplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPerfilSupl
            End Get
        End Property

        ''' <summary>
        ''' Cod_Articulo is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Descripcion, Descripcion_Adicional and Descripcion_Ampliada are three separate String
        ''' columns.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Descripcion_AdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Adicional
            End Get
        End Property

        Public ReadOnly Property Descripcion_AmpliadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada
            End Get
        End Property

        ''' <summary>
        ''' RutaGrafico_SyleNex is read as String by the row.
        ''' </summary>
        Public ReadOnly Property RutaGrafico_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaGrafico_SyleNex
            End Get
        End Property

        ''' <summary>
        ''' PVP1Column to PVP5Column are five numbered Decimal columns, matching the PVP set of the
        ''' article table in name only.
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
        ''' Suplemento_Incluido is one of two Boolean columns in this table.
        ''' </summary>
        Public ReadOnly Property Suplemento_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento_Incluido
            End Get
        End Property

        ''' <summary>
        ''' SumarPrecioAlAnyadir is the other Boolean column.
        ''' </summary>
        Public ReadOnly Property SumarPrecioAlAnyadirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumarPrecioAlAnyadir
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds VistaJalsavelndaSuplementosRow
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaSuplementosRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaSuplementosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change.
        ''' </summary>
        Public Event VistaJalsavelndaSuplementosRowChanging As VistaJalsavelndaSuplementosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change.
        ''' </summary>
        Public Event VistaJalsavelndaSuplementosRowChanged As VistaJalsavelndaSuplementosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaSuplementosRowDeleting As VistaJalsavelndaSuplementosRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion.
        ''' </summary>
        Public Event VistaJalsavelndaSuplementosRowDeleted As VistaJalsavelndaSuplementosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. ArgumentException is thrown if it already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddVistaJalsavelndaSuplementosRow(ByVal row As VistaJalsavelndaSuplementosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema copy with the thirteen fields rebound to the copy by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaSuplementosDataTable = CType(MyBase.Clone,VistaJalsavelndaSuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base build this typed class for clones and copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaSuplementosDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the thirteen fields by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigoPerfilSupl = MyBase.Columns("CodigoPerfilSupl")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Adicional = MyBase.Columns("Descripcion_Adicional")
            Me.columnDescripcion_Ampliada = MyBase.Columns("Descripcion_Ampliada")
            Me.columnRutaGrafico_SyleNex = MyBase.Columns("RutaGrafico_SyleNex")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnSuplemento_Incluido = MyBase.Columns("Suplemento_Incluido")
            Me.columnSumarPrecioAlAnyadir = MyBase.Columns("SumarPrecioAlAnyadir")
        End Sub

        ''' <summary>
        ''' Creates the columns in the order CodigoPerfilSupl, Cod_Articulo (Decimal), four String
        ''' columns, PVP1 to PVP5 (Decimal), then Suplemento_Incluido and SumarPrecioAlAnyadir
        ''' (Boolean). None has a default, so new rows hold DBNull throughout.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigoPerfilSupl = New Global.System.Data.DataColumn("CodigoPerfilSupl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPerfilSupl)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Adicional = New Global.System.Data.DataColumn("Descripcion_Adicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Adicional)
            Me.columnDescripcion_Ampliada = New Global.System.Data.DataColumn("Descripcion_Ampliada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada)
            Me.columnRutaGrafico_SyleNex = New Global.System.Data.DataColumn("RutaGrafico_SyleNex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaGrafico_SyleNex)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnSuplemento_Incluido = New Global.System.Data.DataColumn("Suplemento_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento_Incluido)
            Me.columnSumarPrecioAlAnyadir = New Global.System.Data.DataColumn("SumarPrecioAlAnyadir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumarPrecioAlAnyadir)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row.
        ''' </summary>
        Public Function NewVistaJalsavelndaSuplementosRow() As VistaJalsavelndaSuplementosRow
            Return CType(Me.NewRow,VistaJalsavelndaSuplementosRow)
        End Function

        ''' <summary>
        ''' Factory the base uses for every row of this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaSuplementosRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaSuplementosRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaSuplementosRowChanged(Me, New VistaJalsavelndaSuplementosRowChangeEvent(CType(e.Row,VistaJalsavelndaSuplementosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Changing event. A throwing handler cancels
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaSuplementosRowChanging(Me, New VistaJalsavelndaSuplementosRowChangeEvent(CType(e.Row,VistaJalsavelndaSuplementosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaSuplementosRowDeleted(Me, New VistaJalsavelndaSuplementosRowChangeEvent(CType(e.Row,VistaJalsavelndaSuplementosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaSuplementosRowDeleting(Me, New VistaJalsavelndaSuplementosRowChangeEvent(CType(e.Row,VistaJalsavelndaSuplementosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveVistaJalsavelndaSuplementosRow(ByVal row As VistaJalsavelndaSuplementosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaSuplementosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableVistaJalsavelndaSuplementos As VistaJalsavelndaSuplementosDataTable

        ''' <summary>
        ''' The base binds the row before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaSuplementos = CType(Me.Table,VistaJalsavelndaSuplementosDataTable)
        End Sub

        ''' <summary>
        ''' CodigoPerfilSupl is read as Decimal. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property CodigoPerfilSupl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.CodigoPerfilSuplColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPerfilSupl' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.CodigoPerfilSuplColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Articulo is read as Decimal with the same rule.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String. DBNull throws on read.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Adicional is a String.
        ''' </summary>
        Public Property Descripcion_Adicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.Descripcion_AdicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Adicional' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.Descripcion_AdicionalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Ampliada is a String.
        ''' </summary>
        Public Property Descripcion_Ampliada() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.Descripcion_AmpliadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.Descripcion_AmpliadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RutaGrafico_SyleNex is a String.
        ''' </summary>
        Public Property RutaGrafico_SyleNex() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.RutaGrafico_SyleNexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaGrafico_SyleNex' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.RutaGrafico_SyleNexColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 to PVP5 below each read their own Decimal column and throw StrongTypingException
        ''' naming it on DBNull.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.PVP1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2, bound to PVP2Column.
        ''' </summary>
        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.PVP2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3, bound to PVP3Column.
        ''' </summary>
        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.PVP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4, bound to PVP4Column.
        ''' </summary>
        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.PVP4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5, bound to PVP5Column.
        ''' </summary>
        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Suplemento_Incluido is Boolean. Setting Nothing stores False.
        ''' </summary>
        Public Property Suplemento_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.Suplemento_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento_Incluido' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.Suplemento_IncluidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SumarPrecioAlAnyadir is Boolean with the same DBNull and Nothing behavior.
        ''' </summary>
        Public Property SumarPrecioAlAnyadir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaSuplementos.SumarPrecioAlAnyadirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumarPrecioAlAnyadir' in table 'VistaJalsavelndaSuplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaSuplementos.SumarPrecioAlAnyadirColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of VistaJalsavelndaSuplementosDataTable.
    ''' </summary>
    Public Class VistaJalsavelndaSuplementosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaJalsavelndaSuplementosRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed.
        ''' </summary>
        Public Sub New(ByVal row As VistaJalsavelndaSuplementosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaSuplementosRow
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

    Partial Public Class ProprocionesJalsavelndaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProprocionesJalsavelndaRow)

        ''' <summary>
        ''' Eighteen column fields, set by InitClass and rebound by InitVars after a clone.
        ''' </summary>
        Private columnCodigoArticulo As Global.System.Data.DataColumn

        Private columnNumProporcion As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Private columnDto1 As Global.System.Data.DataColumn

        Private columnDto2 As Global.System.Data.DataColumn

        Private columnDto3 As Global.System.Data.DataColumn

        Private columnDto4 As Global.System.Data.DataColumn

        Private columnDto5 As Global.System.Data.DataColumn

        Private columnPrecioConDto1 As Global.System.Data.DataColumn

        Private columnPrecioConDto2 As Global.System.Data.DataColumn

        Private columnPrecioConDto3 As Global.System.Data.DataColumn

        Private columnPrecioConDto4 As Global.System.Data.DataColumn

        Private columnPrecioConDto5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table and its eighteen columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ProprocionesJalsavelnda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name and differing settings of a table inside a DataSet, without columns or
        ''' rows.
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
        ''' CodigoArticulo is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property CodigoArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoArticulo
            End Get
        End Property

        ''' <summary>
        ''' NumProporcion is read as Decimal by the row.
        ''' </summary>
        Public ReadOnly Property NumProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumProporcion
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is the only String column here.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' PVP1Column to PVP5Column are the first of three numbered sets of five Decimal columns.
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
        ''' Dto1Column to Dto5Column are the second numbered set.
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
        ''' PrecioConDto1Column to PrecioConDto5Column are the third set. Their values are stored,
        ''' not computed by an expression, since InitClass gives them none.
        ''' </summary>
        Public ReadOnly Property PrecioConDto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto1
            End Get
        End Property

        Public ReadOnly Property PrecioConDto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto2
            End Get
        End Property

        Public ReadOnly Property PrecioConDto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto3
            End Get
        End Property

        Public ReadOnly Property PrecioConDto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto4
            End Get
        End Property

        Public ReadOnly Property PrecioConDto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto5
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below builds ProprocionesJalsavelndaRow
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProprocionesJalsavelndaRow
            Get
                Return CType(Me.Rows(index),ProprocionesJalsavelndaRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notice before a change.
        ''' </summary>
        Public Event ProprocionesJalsavelndaRowChanging As ProprocionesJalsavelndaRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a change.
        ''' </summary>
        Public Event ProprocionesJalsavelndaRowChanged As ProprocionesJalsavelndaRowChangeEventHandler

        ''' <summary>
        ''' Typed notice before a deletion.
        ''' </summary>
        Public Event ProprocionesJalsavelndaRowDeleting As ProprocionesJalsavelndaRowChangeEventHandler

        ''' <summary>
        ''' Typed notice after a deletion.
        ''' </summary>
        Public Event ProprocionesJalsavelndaRowDeleted As ProprocionesJalsavelndaRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared typed row. Rows.Add rejects a row already in a table.
        ''' </summary>
        Public Overloads Sub AddProprocionesJalsavelndaRow(ByVal row As ProprocionesJalsavelndaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional add of all eighteen values. In ItemArray, index 0 is CodigoArticulo, 1
        ''' NumProporcion, 2 Descripcion, 3 to 7 PVP1 to PVP5, 8 to 12 Dto1 to Dto5 and 13 to 17
        ''' PrecioConDto1 to PrecioConDto5. The method stores each value as given and derives none
        ''' from the others, so the 14th argument lands in PrecioConDto1 whatever PVP1 and Dto1
        ''' hold.
        ''' </summary>
        Public Overloads Function AddProprocionesJalsavelndaRow(ByVal CodigoArticulo As Decimal, ByVal NumProporcion As Decimal, ByVal Descripcion As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal Dto5 As Decimal, ByVal PrecioConDto1 As Decimal, ByVal PrecioConDto2 As Decimal, ByVal PrecioConDto3 As Decimal, ByVal PrecioConDto4 As Decimal, ByVal PrecioConDto5 As Decimal) As ProprocionesJalsavelndaRow
            ' The row is detached while it is filled.
            Dim rowProprocionesJalsavelndaRow As ProprocionesJalsavelndaRow = CType(Me.NewRow,ProprocionesJalsavelndaRow)
            ' The array order must match the column order of InitClass. Moving a column there
            ' would silently move every later value.
            Dim columnValuesArray() As Object = New Object() {CodigoArticulo, NumProporcion, Descripcion, PVP1, PVP2, PVP3, PVP4, PVP5, Dto1, Dto2, Dto3, Dto4, Dto5, PrecioConDto1, PrecioConDto2, PrecioConDto3, PrecioConDto4, PrecioConDto5}
            ' All parameters already match their column types, so no conversion can fail here.
            rowProprocionesJalsavelndaRow.ItemArray = columnValuesArray
            ' The row is added once complete, so the Add notifications see every value.
            Me.Rows.Add(rowProprocionesJalsavelndaRow)
            Return rowProprocionesJalsavelndaRow
        End Function

        ''' <summary>
        ''' Schema copy with the eighteen fields rebound to the copy by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProprocionesJalsavelndaDataTable = CType(MyBase.Clone,ProprocionesJalsavelndaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base build this typed class for clones and copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProprocionesJalsavelndaDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the eighteen fields by column name. A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigoArticulo = MyBase.Columns("CodigoArticulo")
            Me.columnNumProporcion = MyBase.Columns("NumProporcion")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
            Me.columnPrecioConDto1 = MyBase.Columns("PrecioConDto1")
            Me.columnPrecioConDto2 = MyBase.Columns("PrecioConDto2")
            Me.columnPrecioConDto3 = MyBase.Columns("PrecioConDto3")
            Me.columnPrecioConDto4 = MyBase.Columns("PrecioConDto4")
            Me.columnPrecioConDto5 = MyBase.Columns("PrecioConDto5")
        End Sub

        ''' <summary>
        ''' Creates CodigoArticulo, NumProporcion, Descripcion, then PVP1 to PVP5, Dto1 to Dto5 and
        ''' PrecioConDto1 to PrecioConDto5. All are Decimal except Descripcion, and none has a
        ''' default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigoArticulo = New Global.System.Data.DataColumn("CodigoArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoArticulo)
            Me.columnNumProporcion = New Global.System.Data.DataColumn("NumProporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumProporcion)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnDto3 = New Global.System.Data.DataColumn("Dto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3)
            Me.columnDto4 = New Global.System.Data.DataColumn("Dto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4)
            Me.columnDto5 = New Global.System.Data.DataColumn("Dto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5)
            Me.columnPrecioConDto1 = New Global.System.Data.DataColumn("PrecioConDto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto1)
            Me.columnPrecioConDto2 = New Global.System.Data.DataColumn("PrecioConDto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto2)
            Me.columnPrecioConDto3 = New Global.System.Data.DataColumn("PrecioConDto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto3)
            Me.columnPrecioConDto4 = New Global.System.Data.DataColumn("PrecioConDto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto4)
            Me.columnPrecioConDto5 = New Global.System.Data.DataColumn("PrecioConDto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto5)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. Its cells are DBNull until set.
        ''' </summary>
        Public Function NewProprocionesJalsavelndaRow() As ProprocionesJalsavelndaRow
            Return CType(Me.NewRow,ProprocionesJalsavelndaRow)
        End Function

        ''' <summary>
        ''' Factory the base calls for each row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProprocionesJalsavelndaRow(builder)
        End Function

        ''' <summary>
        ''' Row class reported to the base.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProprocionesJalsavelndaRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProprocionesJalsavelndaRowChanged(Me, New ProprocionesJalsavelndaRowChangeEvent(CType(e.Row,ProprocionesJalsavelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Changing event. A handler that throws cancels
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProprocionesJalsavelndaRowChanging(Me, New ProprocionesJalsavelndaRowChangeEvent(CType(e.Row,ProprocionesJalsavelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProprocionesJalsavelndaRowDeleted(Me, New ProprocionesJalsavelndaRowChangeEvent(CType(e.Row,ProprocionesJalsavelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base event fires first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProprocionesJalsavelndaRowDeleting(Me, New ProprocionesJalsavelndaRowChangeEvent(CType(e.Row,ProprocionesJalsavelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveProprocionesJalsavelndaRow(ByVal row As ProprocionesJalsavelndaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ProprocionesJalsavelndaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor.
        ''' </summary>
        Private tableProprocionesJalsavelnda As ProprocionesJalsavelndaDataTable

        ''' <summary>
        ''' The base binds the row before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProprocionesJalsavelnda = CType(Me.Table,ProprocionesJalsavelndaDataTable)
        End Sub

        ''' <summary>
        ''' CodigoArticulo is read as Decimal. DBNull throws StrongTypingException.
        ''' </summary>
        Public Property CodigoArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.CodigoArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoArticulo' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.CodigoArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NumProporcion is read as Decimal with the same rule.
        ''' </summary>
        Public Property NumProporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.NumProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumProporcion' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.NumProporcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String. DBNull throws on read.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 to PVP5 below each read their own Decimal column.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PVP1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2, bound to PVP2Column.
        ''' </summary>
        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PVP2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3, bound to PVP3Column.
        ''' </summary>
        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PVP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4, bound to PVP4Column.
        ''' </summary>
        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PVP4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5, bound to PVP5Column.
        ''' </summary>
        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1 to Dto5 below each read their own Decimal column.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto2, bound to Dto2Column.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto3, bound to Dto3Column.
        ''' </summary>
        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.Dto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto4, bound to Dto4Column.
        ''' </summary>
        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.Dto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto5, bound to Dto5Column.
        ''' </summary>
        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.Dto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto1 is read straight from its column. The row computes nothing from PVP1 or
        ''' Dto1, so whoever writes these values keeps them consistent.
        ''' </summary>
        Public Property PrecioConDto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PrecioConDto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto1' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PrecioConDto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto2, stored like PrecioConDto1.
        ''' </summary>
        Public Property PrecioConDto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PrecioConDto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto2' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PrecioConDto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto3, stored like PrecioConDto1.
        ''' </summary>
        Public Property PrecioConDto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PrecioConDto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto3' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PrecioConDto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto4, stored like PrecioConDto1.
        ''' </summary>
        Public Property PrecioConDto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PrecioConDto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto4' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PrecioConDto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto5, the last stored column of this row.
        ''' </summary>
        Public Property PrecioConDto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProprocionesJalsavelnda.PrecioConDto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto5' in table 'ProprocionesJalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProprocionesJalsavelnda.PrecioConDto5Column) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed events of ProprocionesJalsavelndaDataTable. The row and action
    ''' cannot change once built.
    ''' </summary>
    Public Class ProprocionesJalsavelndaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProprocionesJalsavelndaRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed.
        ''' </summary>
        Public Sub New(ByVal row As ProprocionesJalsavelndaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ProprocionesJalsavelndaRow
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
