Option Strict Off
Option Explicit On

' Typed DataSet DsCapturas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCapturas

    ''' <summary>
    ''' Typed handle to the single table that InitClass creates and adds. The DtCapturadores
    ''' property returns this field as is, and InitVars replaces it by looking the table up by name
    ''' in Tables, so after that table is removed from the collection the field becomes Nothing.
    ''' </summary>
    Private tableDtCapturadores As DtCapturadoresDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema and
    ''' InitClass assigns that same value again, so any other value comes only from a caller setting
    ''' the property or from Clone copying it across.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the table and its columns are set up as
    ''' one initialization. It then hooks both the Tables and Relations collections, so that a later
    ''' removal from either one runs InitVars and refreshes the cached table field.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both collections, and SchemaChanged filters on the action,
        ' so only removals have any effect.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handler is attached after InitClass has already added the table, and SchemaChanged
        ' ignores adds anyway, so construction itself never triggers a refresh.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The attributes hide the table from property browsers while still letting designer
    ''' serialization write out its contents. The getter returns the cached field rather than doing
    ''' a fresh lookup, so it reflects whichever of InitClass or InitVars ran last.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCapturadores() As DtCapturadoresDataTable
        Get
            Return Me.tableDtCapturadores
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode is stored per instance in the field above. The base DataSet reads
    ''' this property when it serializes, and the value decides whether the schema is written out
    ''' with the data.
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
    ''' Shadows only to expose the same base collection through this type. It is the very object the
    ''' constructor hooked, so removing a table through it still refreshes the cached field.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same pattern for relations. The constructor's handler also watches this collection, so
    ''' removing any relation re-runs InitVars, although InitClass adds no relations of its own.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the schema with the same BeginInit, InitClass, EndInit sequence as the constructor,
    ''' but attaches no CollectionChanged handlers. An instance set up only through this path
    ''' therefore does not refresh its cached table field when a table is removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies structure only, so the result has the table and its columns but no
    ''' rows. The two steps after it fix up the state that this class keeps outside the base
    ''' DataSet.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast relies on the base Clone producing an object of this same runtime type.
        Dim cln As DsCapturas = CType(MyBase.Clone,DsCapturas)
        ' Re-reads the clone's table by name, so the clone's DtCapturadores property points at the
        ' clone's own table rather than at whatever its construction left in the field.
        cln.InitVars
        ' Copied explicitly because the mode lives in this class's own field.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), used by Clone and SchemaChanged, which also passes the refresh
    ''' on to the table's own InitVars.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by the fixed name "DtCapturadores" instead of trusting the field, so the
    ''' field always ends up matching the collection. With initTable False it only rebinds the field
    ''' and leaves the table untouched.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup yields Nothing when no table has that name, and CType of Nothing is
        ' Nothing, so this step does not throw after a removal. It would throw if a table of
        ' another type held the name.
        Me.tableDtCapturadores = CType(MyBase.Tables("DtCapturadores"),DtCapturadoresDataTable)
        If (initTable = true) Then
            ' Needed because after a removal the lookup leaves Nothing in the field, and calling
            ' the table's InitVars on Nothing would throw.
            If (Not (Me.tableDtCapturadores) Is Nothing) Then
                Me.tableDtCapturadores.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-level settings that XML reading and writing use (name, prefix, namespace),
    ''' turns constraint checking on, and creates the one table. The constructor and
    ''' InitializeDerivedDataSet both run it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsCapturas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCapturas.xsd"
        ' With constraints enforced, a row that breaks a key or unique constraint is rejected as
        ' soon as it is added or changed. Otherwise it would be tolerated until EnforceConstraints
        ' is set back to True.
        Me.EnforceConstraints = true
        ' Resets the mode to IncludeSchema each time this runs, including from
        ' InitializeDerivedDataSet, so a value set earlier on the instance is overwritten.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's constructor names it "DtCapturadores", which is the name InitVars later
        ' looks up, so the two must stay in step.
        Me.tableDtCapturadores = New DtCapturadoresDataTable()
        ' Adding through MyBase.Tables fires CollectionChanged with an Add action, which
        ' SchemaChanged ignores.
        MyBase.Tables.Add(Me.tableDtCapturadores)
    End Sub

    ''' <summary>
    ''' Handler for both schema collections; only a Remove action refreshes the cached field. If a
    ''' table is removed and another is then added under the same name, the field stays Nothing
    ''' until InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of the table class. The sender is the table,
    ''' and the argument carries the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub DtCapturadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCapturadoresRowChangeEvent)

    Partial Public Class DtCapturadoresDataTable

        ''' <summary>
        ''' Used by InitClass. It sets the name that InitVars searches for, then lets the table's
        ''' own InitClass build its columns between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCapturadores"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Makes an empty table that carries over another table's name and settings, without taking
        ''' rows or columns from it. The source must belong to a DataSet, because its DataSet is
        ''' read without a check and Nothing there throws.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings the source overrides are copied. Example: a source with CaseSensitive
            ' True in a DataSet with False passes on True, while True in a DataSet that is also
            ' True copies nothing, so the new table keeps following its own DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name, so two
            ' separate objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule for the namespace: it is copied only when it differs from the source
            ' DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns a cached DataColumn field, and DtCapturadoresRow reaches
        ''' every cell through these accessors, so a field left Nothing makes the row indexer throw.
        ''' Codigo pairs with element 0 of AddDtCapturadoresRow's values array and is the value
        ''' FindByCodigo passes as the key.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Fichero1Column through FicheroRapportColumn form group one, elements 1 to 21 of the
        ''' AddDtCapturadoresRow array. In this group only, Separadores, Separador, Registros,
        ''' NLineasBloque and FicheroRapport carry no number.
        ''' </summary>
        Public ReadOnly Property Fichero1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero1
            End Get
        End Property

        Public ReadOnly Property Posicion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion1
            End Get
        End Property

        Public ReadOnly Property IniA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA1
            End Get
        End Property

        Public ReadOnly Property FinA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA1
            End Get
        End Property

        Public ReadOnly Property IniB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB1
            End Get
        End Property

        Public ReadOnly Property FinB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB1
            End Get
        End Property

        Public ReadOnly Property IniC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC1
            End Get
        End Property

        Public ReadOnly Property FinC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC1
            End Get
        End Property

        Public ReadOnly Property SeparadoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores
            End Get
        End Property

        Public ReadOnly Property SeparadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador
            End Get
        End Property

        Public ReadOnly Property CampoA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA1
            End Get
        End Property

        Public ReadOnly Property CampoB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB1
            End Get
        End Property

        Public ReadOnly Property CampoC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC1
            End Get
        End Property

        Public ReadOnly Property RegistrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros
            End Get
        End Property

        Public ReadOnly Property NLineasBloqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque
            End Get
        End Property

        Public ReadOnly Property LineaA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA1
            End Get
        End Property

        Public ReadOnly Property LineaB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB1
            End Get
        End Property

        Public ReadOnly Property LineaC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC1
            End Get
        End Property

        Public ReadOnly Property Accion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion1
            End Get
        End Property

        Public ReadOnly Property Rapport1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport1
            End Get
        End Property

        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        ''' <summary>
        ''' Fichero2Column starts group two, elements 22 to 42. It has the same 21 accessors as
        ''' group one, each named with the suffix 2.
        ''' </summary>
        Public ReadOnly Property Fichero2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero2
            End Get
        End Property

        Public ReadOnly Property Posicion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion2
            End Get
        End Property

        Public ReadOnly Property IniA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA2
            End Get
        End Property

        Public ReadOnly Property FinA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA2
            End Get
        End Property

        Public ReadOnly Property IniB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB2
            End Get
        End Property

        Public ReadOnly Property FinB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB2
            End Get
        End Property

        Public ReadOnly Property IniC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC2
            End Get
        End Property

        Public ReadOnly Property FinC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC2
            End Get
        End Property

        Public ReadOnly Property Separadores2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores2
            End Get
        End Property

        Public ReadOnly Property Separador2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador2
            End Get
        End Property

        Public ReadOnly Property CampoA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA2
            End Get
        End Property

        Public ReadOnly Property CampoB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB2
            End Get
        End Property

        Public ReadOnly Property CampoC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC2
            End Get
        End Property

        Public ReadOnly Property Registros2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros2
            End Get
        End Property

        Public ReadOnly Property NLineasBloque2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque2
            End Get
        End Property

        Public ReadOnly Property LineaA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA2
            End Get
        End Property

        Public ReadOnly Property LineaB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB2
            End Get
        End Property

        Public ReadOnly Property LineaC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC2
            End Get
        End Property

        Public ReadOnly Property Accion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion2
            End Get
        End Property

        Public ReadOnly Property Rapport2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport2
            End Get
        End Property

        Public ReadOnly Property FicheroRapport2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport2
            End Get
        End Property

        ''' <summary>
        ''' Group three, elements 43 to 63 of the values array, with each accessor ending in 3 and
        ''' in the same order as group one.
        ''' </summary>
        Public ReadOnly Property Fichero3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero3
            End Get
        End Property

        Public ReadOnly Property Posicion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion3
            End Get
        End Property

        Public ReadOnly Property IniA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA3
            End Get
        End Property

        Public ReadOnly Property FinA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA3
            End Get
        End Property

        Public ReadOnly Property IniB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB3
            End Get
        End Property

        Public ReadOnly Property FinB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB3
            End Get
        End Property

        Public ReadOnly Property IniC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC3
            End Get
        End Property

        Public ReadOnly Property FinC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC3
            End Get
        End Property

        Public ReadOnly Property Separadores3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores3
            End Get
        End Property

        Public ReadOnly Property Separador3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador3
            End Get
        End Property

        Public ReadOnly Property CampoA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA3
            End Get
        End Property

        Public ReadOnly Property CampoB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB3
            End Get
        End Property

        Public ReadOnly Property CampoC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC3
            End Get
        End Property

        Public ReadOnly Property Registros3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros3
            End Get
        End Property

        Public ReadOnly Property NLineasBloque3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque3
            End Get
        End Property

        Public ReadOnly Property LineaA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA3
            End Get
        End Property

        Public ReadOnly Property LineaB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB3
            End Get
        End Property

        Public ReadOnly Property LineaC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC3
            End Get
        End Property

        Public ReadOnly Property Accion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion3
            End Get
        End Property

        Public ReadOnly Property Rapport3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport3
            End Get
        End Property

        Public ReadOnly Property FicheroRapport3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport3
            End Get
        End Property

        ''' <summary>
        ''' Group four, elements 64 to 84, laid out like group one with the suffix 4.
        ''' </summary>
        Public ReadOnly Property Fichero4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero4
            End Get
        End Property

        Public ReadOnly Property Posicion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion4
            End Get
        End Property

        Public ReadOnly Property IniA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA4
            End Get
        End Property

        Public ReadOnly Property FinA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA4
            End Get
        End Property

        Public ReadOnly Property IniB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB4
            End Get
        End Property

        Public ReadOnly Property FinB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB4
            End Get
        End Property

        Public ReadOnly Property IniC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC4
            End Get
        End Property

        Public ReadOnly Property FinC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC4
            End Get
        End Property

        Public ReadOnly Property Separadores4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores4
            End Get
        End Property

        Public ReadOnly Property Separador4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador4
            End Get
        End Property

        Public ReadOnly Property CampoA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA4
            End Get
        End Property

        Public ReadOnly Property CampoB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB4
            End Get
        End Property

        Public ReadOnly Property CampoC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC4
            End Get
        End Property

        Public ReadOnly Property Registros4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros4
            End Get
        End Property

        Public ReadOnly Property NLineasBloque4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque4
            End Get
        End Property

        Public ReadOnly Property LineaA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA4
            End Get
        End Property

        Public ReadOnly Property LineaB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB4
            End Get
        End Property

        Public ReadOnly Property LineaC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC4
            End Get
        End Property

        Public ReadOnly Property Accion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion4
            End Get
        End Property

        Public ReadOnly Property Rapport4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport4
            End Get
        End Property

        Public ReadOnly Property FicheroRapport4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport4
            End Get
        End Property

        ''' <summary>
        ''' Group five, elements 85 to 105, laid out like group one with the suffix 5.
        ''' </summary>
        Public ReadOnly Property Fichero5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero5
            End Get
        End Property

        Public ReadOnly Property Posicion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion5
            End Get
        End Property

        Public ReadOnly Property IniA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA5
            End Get
        End Property

        Public ReadOnly Property FinA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA5
            End Get
        End Property

        Public ReadOnly Property IniB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB5
            End Get
        End Property

        Public ReadOnly Property FinB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB5
            End Get
        End Property

        Public ReadOnly Property IniC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC5
            End Get
        End Property

        Public ReadOnly Property FinC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC5
            End Get
        End Property

        Public ReadOnly Property Separadores5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores5
            End Get
        End Property

        Public ReadOnly Property Separador5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador5
            End Get
        End Property

        Public ReadOnly Property CampoA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA5
            End Get
        End Property

        Public ReadOnly Property CampoB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB5
            End Get
        End Property

        Public ReadOnly Property CampoC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC5
            End Get
        End Property

        Public ReadOnly Property Registros5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros5
            End Get
        End Property

        Public ReadOnly Property NLineasBloque5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque5
            End Get
        End Property

        Public ReadOnly Property LineaA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA5
            End Get
        End Property

        Public ReadOnly Property LineaB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB5
            End Get
        End Property

        Public ReadOnly Property LineaC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC5
            End Get
        End Property

        Public ReadOnly Property Accion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion5
            End Get
        End Property

        Public ReadOnly Property Rapport5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport5
            End Get
        End Property

        Public ReadOnly Property FicheroRapport5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport5
            End Get
        End Property

        ''' <summary>
        ''' Group six, elements 106 to 126, laid out like group one with the suffix 6.
        ''' </summary>
        Public ReadOnly Property Fichero6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero6
            End Get
        End Property

        Public ReadOnly Property Posicion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion6
            End Get
        End Property

        Public ReadOnly Property IniA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA6
            End Get
        End Property

        Public ReadOnly Property FinA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA6
            End Get
        End Property

        Public ReadOnly Property IniB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB6
            End Get
        End Property

        Public ReadOnly Property FinB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB6
            End Get
        End Property

        Public ReadOnly Property IniC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC6
            End Get
        End Property

        Public ReadOnly Property FinC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC6
            End Get
        End Property

        Public ReadOnly Property Separadores6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores6
            End Get
        End Property

        Public ReadOnly Property Separador6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador6
            End Get
        End Property

        Public ReadOnly Property CampoA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA6
            End Get
        End Property

        Public ReadOnly Property CampoB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB6
            End Get
        End Property

        Public ReadOnly Property CampoC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC6
            End Get
        End Property

        Public ReadOnly Property Registros6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros6
            End Get
        End Property

        Public ReadOnly Property NLineasBloque6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque6
            End Get
        End Property

        Public ReadOnly Property LineaA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA6
            End Get
        End Property

        Public ReadOnly Property LineaB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB6
            End Get
        End Property

        Public ReadOnly Property LineaC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC6
            End Get
        End Property

        Public ReadOnly Property Accion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion6
            End Get
        End Property

        Public ReadOnly Property Rapport6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport6
            End Get
        End Property

        Public ReadOnly Property FicheroRapport6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport6
            End Get
        End Property

        ''' <summary>
        ''' Group seven, elements 127 to 147, laid out like group one with the suffix 7.
        ''' </summary>
        Public ReadOnly Property Fichero7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero7
            End Get
        End Property

        Public ReadOnly Property Posicion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion7
            End Get
        End Property

        Public ReadOnly Property IniA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA7
            End Get
        End Property

        Public ReadOnly Property FinA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA7
            End Get
        End Property

        Public ReadOnly Property IniB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB7
            End Get
        End Property

        Public ReadOnly Property FinB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB7
            End Get
        End Property

        Public ReadOnly Property IniC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC7
            End Get
        End Property

        Public ReadOnly Property FinC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC7
            End Get
        End Property

        Public ReadOnly Property Separadores7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores7
            End Get
        End Property

        Public ReadOnly Property Separador7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador7
            End Get
        End Property

        Public ReadOnly Property CampoA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA7
            End Get
        End Property

        Public ReadOnly Property CampoB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB7
            End Get
        End Property

        Public ReadOnly Property CampoC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC7
            End Get
        End Property

        Public ReadOnly Property Registros7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros7
            End Get
        End Property

        Public ReadOnly Property NLineasBloque7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque7
            End Get
        End Property

        Public ReadOnly Property LineaA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA7
            End Get
        End Property

        Public ReadOnly Property LineaB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB7
            End Get
        End Property

        Public ReadOnly Property LineaC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC7
            End Get
        End Property

        Public ReadOnly Property Accion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion7
            End Get
        End Property

        Public ReadOnly Property Rapport7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport7
            End Get
        End Property

        Public ReadOnly Property FicheroRapport7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport7
            End Get
        End Property

        ''' <summary>
        ''' Group eight, elements 148 to 168, laid out like group one with the suffix 8.
        ''' </summary>
        Public ReadOnly Property Fichero8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero8
            End Get
        End Property

        Public ReadOnly Property Posicion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion8
            End Get
        End Property

        Public ReadOnly Property IniA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA8
            End Get
        End Property

        Public ReadOnly Property FinA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA8
            End Get
        End Property

        Public ReadOnly Property IniB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB8
            End Get
        End Property

        Public ReadOnly Property FinB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB8
            End Get
        End Property

        Public ReadOnly Property IniC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC8
            End Get
        End Property

        Public ReadOnly Property FinC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC8
            End Get
        End Property

        Public ReadOnly Property Separadores8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores8
            End Get
        End Property

        Public ReadOnly Property Separador8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador8
            End Get
        End Property

        Public ReadOnly Property CampoA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA8
            End Get
        End Property

        Public ReadOnly Property CampoB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB8
            End Get
        End Property

        Public ReadOnly Property CampoC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC8
            End Get
        End Property

        Public ReadOnly Property Registros8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros8
            End Get
        End Property

        Public ReadOnly Property NLineasBloque8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque8
            End Get
        End Property

        Public ReadOnly Property LineaA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA8
            End Get
        End Property

        Public ReadOnly Property LineaB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB8
            End Get
        End Property

        Public ReadOnly Property LineaC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC8
            End Get
        End Property

        Public ReadOnly Property Accion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion8
            End Get
        End Property

        Public ReadOnly Property Rapport8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport8
            End Get
        End Property

        Public ReadOnly Property FicheroRapport8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport8
            End Get
        End Property

        ''' <summary>
        ''' Group nine, elements 169 to 189, the last group of the values array.
        ''' </summary>
        Public ReadOnly Property Fichero9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero9
            End Get
        End Property

        Public ReadOnly Property Posicion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion9
            End Get
        End Property

        Public ReadOnly Property IniA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniA9
            End Get
        End Property

        Public ReadOnly Property FinA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinA9
            End Get
        End Property

        Public ReadOnly Property IniB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniB9
            End Get
        End Property

        Public ReadOnly Property FinB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinB9
            End Get
        End Property

        Public ReadOnly Property IniC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniC9
            End Get
        End Property

        Public ReadOnly Property FinC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinC9
            End Get
        End Property

        Public ReadOnly Property Separadores9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparadores9
            End Get
        End Property

        Public ReadOnly Property Separador9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador9
            End Get
        End Property

        Public ReadOnly Property CampoA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoA9
            End Get
        End Property

        Public ReadOnly Property CampoB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoB9
            End Get
        End Property

        Public ReadOnly Property CampoC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoC9
            End Get
        End Property

        Public ReadOnly Property Registros9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistros9
            End Get
        End Property

        Public ReadOnly Property NLineasBloque9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLineasBloque9
            End Get
        End Property

        Public ReadOnly Property LineaA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaA9
            End Get
        End Property

        Public ReadOnly Property LineaB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaB9
            End Get
        End Property

        Public ReadOnly Property LineaC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaC9
            End Get
        End Property

        Public ReadOnly Property Accion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion9
            End Get
        End Property

        Public ReadOnly Property Rapport9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport9
            End Get
        End Property

        ''' <summary>
        ''' FicheroRapport9Column pairs with element 189, the last of the 190 values that
        ''' AddDtCapturadoresRow accepts.
        ''' </summary>
        Public ReadOnly Property FicheroRapport9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport9
            End Get
        End Property

        ''' <summary>
        ''' Counts whatever Rows holds. That includes rows marked Deleted until AcceptChanges
        ''' removes them, but excludes detached rows from NewDtCapturadoresRow that were never
        ''' added. Browsable False keeps the property out of property browsers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer by position in Rows. An index outside 0 to Count − 1 throws from the
        ''' collection, and rows still marked Deleted are returned like any other.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCapturadoresRow
            Get
                Return CType(Me.Rows(index),DtCapturadoresRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging. Like the three events below it, an OnRow override
        ''' raises it only after the base class has raised its untyped event.
        ''' </summary>
        Public Event DtCapturadoresRowChanging As DtCapturadoresRowChangeEventHandler

        ''' <summary>
        ''' Raised after a row is added, edited, committed or rolled back; handlers read the action
        ''' from the event argument to tell these cases apart.
        ''' </summary>
        Public Event DtCapturadoresRowChanged As DtCapturadoresRowChangeEventHandler

        ''' <summary>
        ''' Raised when Delete is called on a row of this table, before the row's state turns to
        ''' Deleted.
        ''' </summary>
        Public Event DtCapturadoresRowDeleting As DtCapturadoresRowChangeEventHandler

        ''' <summary>
        ''' Raised once the row is marked Deleted; reading its columns through the typed properties
        ''' then throws, because a deleted row has no current values.
        ''' </summary>
        Public Event DtCapturadoresRowDeleted As DtCapturadoresRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewDtCapturadoresRow. Rows.Add throws if the row already belongs to
        ''' this or another table, or if it breaks a constraint.
        ''' </summary>
        Public Overloads Sub AddDtCapturadoresRow(ByVal row As DtCapturadoresRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a fully populated row in one call. It takes 190 parameters, Codigo
        ''' followed by nine groups of 21, and copies them in parameter order into the row's
        ''' ItemArray.
        ''' </summary>
        Public Overloads Function AddDtCapturadoresRow(ByVal Codigo As Integer, ByVal Fichero1 As String, ByVal Posicion1 As Boolean, ByVal IniA1 As Integer, ByVal FinA1 As Integer, ByVal IniB1 As Integer, ByVal FinB1 As Integer, ByVal IniC1 As Integer, ByVal FinC1 As Integer, ByVal Separadores As Boolean, ByVal Separador As String, ByVal CampoA1 As Integer, ByVal CampoB1 As Integer, ByVal CampoC1 As Integer, ByVal Registros As Boolean, ByVal NLineasBloque As Integer, ByVal LineaA1 As Integer, ByVal LineaB1 As Integer, ByVal LineaC1 As Integer, ByVal Accion1 As Integer, ByVal Rapport1 As Boolean, ByVal FicheroRapport As String, ByVal Fichero2 As String, ByVal Posicion2 As Boolean, ByVal IniA2 As Integer, ByVal FinA2 As Integer, ByVal IniB2 As Integer, ByVal FinB2 As Integer, ByVal IniC2 As Integer, ByVal FinC2 As Integer, ByVal Separadores2 As Boolean, ByVal Separador2 As String, ByVal CampoA2 As Integer, ByVal CampoB2 As Integer, ByVal CampoC2 As Integer, ByVal Registros2 As Boolean, ByVal NLineasBloque2 As Integer, ByVal LineaA2 As Integer, ByVal LineaB2 As Integer, ByVal LineaC2 As Integer, ByVal Accion2 As Integer, ByVal Rapport2 As Boolean, ByVal FicheroRapport2 As String, ByVal Fichero3 As String, ByVal Posicion3 As Boolean, ByVal IniA3 As Integer, ByVal FinA3 As Integer, ByVal IniB3 As Integer, ByVal FinB3 As Integer, ByVal IniC3 As Integer, ByVal FinC3 As Integer, ByVal Separadores3 As Boolean, ByVal Separador3 As String, ByVal CampoA3 As Integer, ByVal CampoB3 As Integer, ByVal CampoC3 As Integer, ByVal Registros3 As Boolean, ByVal NLineasBloque3 As Integer, ByVal LineaA3 As Integer, ByVal LineaB3 As Integer, ByVal LineaC3 As Integer, ByVal Accion3 As Integer, ByVal Rapport3 As Boolean, ByVal FicheroRapport3 As String, ByVal Fichero4 As String, ByVal Posicion4 As Boolean, ByVal IniA4 As Integer, ByVal FinA4 As Integer, ByVal IniB4 As Integer, ByVal FinB4 As Integer, ByVal IniC4 As Integer, ByVal FinC4 As Integer, ByVal Separadores4 As Boolean, ByVal Separador4 As String, ByVal CampoA4 As Integer, ByVal CampoB4 As Integer, ByVal CampoC4 As Integer, ByVal Registros4 As Boolean, ByVal NLineasBloque4 As Integer, ByVal LineaA4 As Integer, ByVal LineaB4 As Integer, ByVal LineaC4 As Integer, ByVal Accion4 As Integer, ByVal Rapport4 As Boolean, ByVal FicheroRapport4 As String, ByVal Fichero5 As String, ByVal Posicion5 As Boolean, ByVal IniA5 As Integer, ByVal FinA5 As Integer, ByVal IniB5 As Integer, ByVal FinB5 As Integer, ByVal IniC5 As Integer, ByVal FinC5 As Integer, ByVal Separadores5 As Boolean, ByVal Separador5 As String, ByVal CampoA5 As Integer, ByVal CampoB5 As Integer, ByVal CampoC5 As Integer, ByVal Registros5 As Boolean, ByVal NLineasBloque5 As Integer, ByVal LineaA5 As Integer, ByVal LineaB5 As Integer, ByVal LineaC5 As Integer, ByVal Accion5 As Integer, ByVal Rapport5 As Boolean, ByVal FicheroRapport5 As String, ByVal Fichero6 As String, ByVal Posicion6 As Boolean, ByVal IniA6 As Integer, ByVal FinA6 As Integer, ByVal IniB6 As Integer, ByVal FinB6 As Integer, ByVal IniC6 As Integer, ByVal FinC6 As Integer, ByVal Separadores6 As Boolean, ByVal Separador6 As String, ByVal CampoA6 As Integer, ByVal CampoB6 As Integer, ByVal CampoC6 As Integer, ByVal Registros6 As Boolean, ByVal NLineasBloque6 As Integer, ByVal LineaA6 As Integer, ByVal LineaB6 As Integer, ByVal LineaC6 As Integer, ByVal Accion6 As Integer, ByVal Rapport6 As Boolean, ByVal FicheroRapport6 As String, ByVal Fichero7 As String, ByVal Posicion7 As Boolean, ByVal IniA7 As Integer, ByVal FinA7 As Integer, ByVal IniB7 As Integer, ByVal FinB7 As Integer, ByVal IniC7 As Integer, ByVal FinC7 As Integer, ByVal Separadores7 As Boolean, ByVal Separador7 As String, ByVal CampoA7 As Integer, ByVal CampoB7 As Integer, ByVal CampoC7 As Integer, ByVal Registros7 As Boolean, ByVal NLineasBloque7 As Integer, ByVal LineaA7 As Integer, ByVal LineaB7 As Integer, ByVal LineaC7 As Integer, ByVal Accion7 As Integer, ByVal Rapport7 As Boolean, ByVal FicheroRapport7 As String, ByVal Fichero8 As String, ByVal Posicion8 As Boolean, ByVal IniA8 As Integer, ByVal FinA8 As Integer, ByVal IniB8 As Integer, ByVal FinB8 As Integer, ByVal IniC8 As Integer, ByVal FinC8 As Integer, ByVal Separadores8 As Boolean, ByVal Separador8 As String, ByVal CampoA8 As Integer, ByVal CampoB8 As Integer, ByVal CampoC8 As Integer, ByVal Registros8 As Boolean, ByVal NLineasBloque8 As Integer, ByVal LineaA8 As Integer, ByVal LineaB8 As Integer, ByVal LineaC8 As Integer, ByVal Accion8 As Integer, ByVal Rapport8 As Boolean, ByVal FicheroRapport8 As String, ByVal Fichero9 As String, ByVal Posicion9 As Boolean, ByVal IniA9 As Integer, ByVal FinA9 As Integer, ByVal IniB9 As Integer, ByVal FinB9 As Integer, ByVal IniC9 As Integer, ByVal FinC9 As Integer, ByVal Separadores9 As Boolean, ByVal Separador9 As String, ByVal CampoA9 As Integer, ByVal CampoB9 As Integer, ByVal CampoC9 As Integer, ByVal Registros9 As Boolean, ByVal NLineasBloque9 As Integer, ByVal LineaA9 As Integer, ByVal LineaB9 As Integer, ByVal LineaC9 As Integer, ByVal Accion9 As Integer, ByVal Rapport9 As Boolean, ByVal FicheroRapport9 As String) As DtCapturadoresRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast succeeds. The row
            ' stays detached while its values are filled in.
            Dim rowDtCapturadoresRow As DtCapturadoresRow = CType(Me.NewRow,DtCapturadoresRow)
            ' Order matters because ItemArray assigns by position, so element n goes to the
            ' table's column n. Example: Fichero2 is element 22, since Codigo takes 0 and group
            ' one takes 1 to 21.
            Dim columnValuesArray() As Object = New Object() {Codigo, Fichero1, Posicion1, IniA1, FinA1, IniB1, FinB1, IniC1, FinC1, Separadores, Separador, CampoA1, CampoB1, CampoC1, Registros, NLineasBloque, LineaA1, LineaB1, LineaC1, Accion1, Rapport1, FicheroRapport, Fichero2, Posicion2, IniA2, FinA2, IniB2, FinB2, IniC2, FinC2, Separadores2, Separador2, CampoA2, CampoB2, CampoC2, Registros2, NLineasBloque2, LineaA2, LineaB2, LineaC2, Accion2, Rapport2, FicheroRapport2, Fichero3, Posicion3, IniA3, FinA3, IniB3, FinB3, IniC3, FinC3, Separadores3, Separador3, CampoA3, CampoB3, CampoC3, Registros3, NLineasBloque3, LineaA3, LineaB3, LineaC3, Accion3, Rapport3, FicheroRapport3, Fichero4, Posicion4, IniA4, FinA4, IniB4, FinB4, IniC4, FinC4, Separadores4, Separador4, CampoA4, CampoB4, CampoC4, Registros4, NLineasBloque4, LineaA4, LineaB4, LineaC4, Accion4, Rapport4, FicheroRapport4, Fichero5, Posicion5, IniA5, FinA5, IniB5, FinB5, IniC5, FinC5, Separadores5, Separador5, CampoA5, CampoB5, CampoC5, Registros5, NLineasBloque5, LineaA5, LineaB5, LineaC5, Accion5, Rapport5, FicheroRapport5, Fichero6, Posicion6, IniA6, FinA6, IniB6, FinB6, IniC6, FinC6, Separadores6, Separador6, CampoA6, CampoB6, CampoC6, Registros6, NLineasBloque6, LineaA6, LineaB6, LineaC6, Accion6, Rapport6, FicheroRapport6, Fichero7, Posicion7, IniA7, FinA7, IniB7, FinB7, IniC7, FinC7, Separadores7, Separador7, CampoA7, CampoB7, CampoC7, Registros7, NLineasBloque7, LineaA7, LineaB7, LineaC7, Accion7, Rapport7, FicheroRapport7, Fichero8, Posicion8, IniA8, FinA8, IniB8, FinB8, IniC8, FinC8, Separadores8, Separador8, CampoA8, CampoB8, CampoC8, Registros8, NLineasBloque8, LineaA8, LineaB8, LineaC8, Accion8, Rapport8, FicheroRapport8, Fichero9, Posicion9, IniA9, FinA9, IniB9, FinB9, IniC9, FinC9, Separadores9, Separador9, CampoA9, CampoB9, CampoC9, Registros9, NLineasBloque9, LineaA9, LineaB9, LineaC9, Accion9, Rapport9, FicheroRapport9}
            ' Each value is converted to its column's type here. A value that cannot be converted
            ' throws before anything is added, and an array longer than the column count is
            ' rejected.
            rowDtCapturadoresRow.ItemArray = columnValuesArray
            ' Constraint checks, such as a duplicate key, happen on Add. If Add throws, the row
            ' stays detached and is not returned.
            Me.Rows.Add(rowDtCapturadoresRow)
            ' Returns the instance that is now in Rows, so later writes through its properties
            ' raise this table's typed change events.
            Return rowDtCapturadoresRow
        End Function

        ''' <summary>
        ''' Searches the table's primary key with Codigo as its only value and returns Nothing when
        ''' no row matches. Rows.Find throws if the table has no primary key or a key of more than
        ''' one column.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Integer) As DtCapturadoresRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DtCapturadoresRow)
        End Function

        ''' <summary>
        ''' Returns a detached row holding the column defaults. Until it is passed to
        ''' AddDtCapturadoresRow(row), it is not in Rows, is not counted and is not found by
        ''' FindByCodigo.
        ''' </summary>
        Public Function NewDtCapturadoresRow() As DtCapturadoresRow
            Return CType(Me.NewRow,DtCapturadoresRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this to create every row, including rows made while loading data.
        ''' Each row of this table is therefore a DtCapturadoresRow, and the casts throughout this
        ''' file hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCapturadoresRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class the row type, which it uses when it builds arrays of rows for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCapturadoresRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so untyped RowChanged handlers run before the typed event;
        ''' e.Action is passed through unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCapturadoresRowChanged(Me, New DtCapturadoresRowChangeEvent(CType(e.Row,DtCapturadoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler that throws here stops the pending change. Because the base runs first,
        ''' untyped RowChanging handlers have already seen the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCapturadoresRowChanging(Me, New DtCapturadoresRowChangeEvent(CType(e.Row,DtCapturadoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order as the other overrides: untyped RowDeleted handlers run first, then
        ''' DtCapturadoresRowDeleted gets the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCapturadoresRowDeleted(Me, New DtCapturadoresRowChangeEvent(CType(e.Row,DtCapturadoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect. The cast of e.Row holds because every row of
        ''' this table comes from NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCapturadoresRowDeleting(Me, New DtCapturadoresRowChangeEvent(CType(e.Row,DtCapturadoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
        ''' deletion remains for a later update to send. Calling Delete on the row keeps that record
        ''' instead.
        ''' </summary>
        Public Sub RemoveDtCapturadoresRow(ByVal row As DtCapturadoresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCapturadoresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every property reaches
        ''' its column object through it instead of casting Me.Table each time.
        ''' </summary>
        Private tableDtCapturadores As DtCapturadoresDataTable

        ''' <summary>
        ''' Called from the table's NewRowFromBuilder with a builder that already ties the row to
        ''' its table, so Me.Table is a DtCapturadoresDataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCapturadores = CType(Me.Table,DtCapturadoresDataTable)
        End Sub

        ''' <summary>
        ''' Integer that FindByCodigo's search is matched against, and element 0 of the
        ''' AddDtCapturadoresRow values array. Like every property below, it reads and writes the
        ''' row's default version of the cell.
        ''' </summary>
        Public Property Codigo() As Integer
            Get
                Try 
                    ' The cell comes back as Object. A DBNull cannot convert to Integer, so CType
                    ' throws InvalidCastException and control passes to the catch.
                    Return CType(Me(Me.tableDtCapturadores.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Keeps the original exception as the inner exception. Callers that may meet
                    ' an empty cell test IsNull with CodigoColumn before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row in the table and outside BeginEdit, this write raises column and row
                ' change events with Action Change, including the typed Changing and Changed
                ' events. A value the column rejects throws here.
                Me(Me.tableDtCapturadores.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 1. The String cast fails on DBNull just as the value-type casts do, so
        ''' an empty cell throws instead of returning Nothing or an empty string.
        ''' </summary>
        Public Property Fichero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string is stored as a real value, distinct from DBNull, so reading it
                ' back returns the empty string without throwing.
                Me(Me.tableDtCapturadores.Fichero1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 2. There is no fallback to False, so reading a DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Posicion1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 3, with FinA1 at 4. The two are separate cells, read and written
        ''' independently of each other.
        ''' </summary>
        Public Property IniA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 4. Writing it changes a row that was Unchanged to Modified, while a
        ''' row still Added stays Added until AcceptChanges.
        ''' </summary>
        Public Property FinA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 5. On a row marked Deleted the indexer throws before the cast is
        ''' reached, since a deleted row has no current value.
        ''' </summary>
        Public Property IniB1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 6. The property shows only the current or proposed value; the value
        ''' from before an edit is read through the row indexer with DataRowVersion.Original.
        ''' </summary>
        Public Property FinB1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 9, after IniC1 and FinC1 at 7 and 8. The unnumbered name is group
        ''' one's form of Separadores2 to Separadores9.
        ''' </summary>
        Public Property Separadores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.SeparadoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.SeparadoresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 10, right after Separadores. The flag and this text are separate
        ''' cells, each read and written on its own.
        ''' </summary>
        Public Property Separador() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.SeparadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.SeparadorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 11; CampoB1 and CampoC1 follow at 12 and 13 of the values array.
        ''' </summary>
        Public Property CampoA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 12. A failed read names CampoB1 in the StrongTypingException message,
        ''' which tells the many similar columns apart.
        ''' </summary>
        Public Property CampoB1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 14, unnumbered like Separadores; Registros2 to Registros9 are its
        ''' counterparts in the later groups.
        ''' </summary>
        Public Property Registros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.RegistrosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.RegistrosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 15, returned exactly as stored, with no check on zero or negative
        ''' values.
        ''' </summary>
        Public Property NLineasBloque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloqueColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 16; LineaB1 and LineaC1 follow at 17 and 18.
        ''' </summary>
        Public Property LineaA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 17. Inside BeginEdit the write is held as a proposed value and its
        ''' row events wait for EndEdit, while CancelEdit discards it.
        ''' </summary>
        Public Property LineaB1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 19. Any Integer the column accepts is stored, and this class gives no
        ''' meaning to particular values.
        ''' </summary>
        Public Property Accion1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 20. On a row fresh from NewDtCapturadoresRow it reads the column
        ''' default, and it throws if that default is DBNull.
        ''' </summary>
        Public Property Rapport1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport1' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 21, the last of group one; element 22 opens group two with Fichero2.
        ''' </summary>
        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 22, which opens group two: 1 for Codigo plus 21 for group one. A
        ''' DBNull cell throws exactly as Fichero1 does.
        ''' </summary>
        Public Property Fichero2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 23. Group two repeats group one's layout with every position shifted
        ''' by 21.
        ''' </summary>
        Public Property Posicion2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 24, which is IniA1's position 3 plus 21.
        ''' </summary>
        Public Property IniA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 25. Writing to a row marked Deleted throws, as it does for every
        ''' setter in this class.
        ''' </summary>
        Public Property FinA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 26. The getter reads the row's default version, which is the proposed
        ''' value during an edit and the current value otherwise.
        ''' </summary>
        Public Property IniB2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 27. A failed read keeps the InvalidCastException as the inner
        ''' exception of the StrongTypingException it throws.
        ''' </summary>
        Public Property FinB2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 30, with IniC2 and FinC2 at positions 28 and 29 in the values array.
        ''' </summary>
        Public Property Separadores2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 31. Any string the column accepts is stored, including an empty one,
        ''' which reads back without error.
        ''' </summary>
        Public Property Separador2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 32; CampoB2 is at 33 and CampoC2 at 34.
        ''' </summary>
        Public Property CampoA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 33. Setting a column that is read-only throws ReadOnlyException from
        ''' the indexer.
        ''' </summary>
        Public Property CampoB2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 35. The getter has no default value, so a DBNull cell throws rather
        ''' than reading as False.
        ''' </summary>
        Public Property Registros2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 36. Example: group one's NLineasBloque position 15 plus 21 gives this
        ''' position.
        ''' </summary>
        Public Property NLineasBloque2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 37, followed by LineaB2 at 38 and LineaC2 at 39.
        ''' </summary>
        Public Property LineaA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 38. The setter uses the column cached through the row's table field,
        ''' the same object LineaB2Column returns.
        ''' </summary>
        Public Property LineaB2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 40, stored and returned without interpretation by this class.
        ''' </summary>
        Public Property Accion2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 41. Writing it changes RowState from Unchanged to Modified, while an
        ''' Added row stays Added.
        ''' </summary>
        Public Property Rapport2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 42, closing group two; element 43 opens group three.
        ''' </summary>
        Public Property FicheroRapport2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport2' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 43, the start of group three (22 plus 21). A DBNull cell throws
        ''' StrongTypingException naming Fichero3.
        ''' </summary>
        Public Property Fichero3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 44. In every group the Posicion flag sits one place after the Fichero
        ''' string.
        ''' </summary>
        Public Property Posicion3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 45. On a deleted row the read throws before the cast, because no
        ''' current value exists.
        ''' </summary>
        Public Property IniA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 46. After this property changes it, the earlier value stays reachable
        ''' through the indexer with DataRowVersion.Original until AcceptChanges.
        ''' </summary>
        Public Property FinA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 47. The setter stores exactly the Integer given, with no clamping or
        ''' range check.
        ''' </summary>
        Public Property IniB3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 48. On a row in the table, writing it raises the typed Changing and
        ''' Changed events with Action Change.
        ''' </summary>
        Public Property FinB3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 51, after IniC3 and FinC3 at 49 and 50.
        ''' </summary>
        Public Property Separadores3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 52. An empty string is a stored value; only DBNull makes the getter
        ''' throw.
        ''' </summary>
        Public Property Separador3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 53; CampoB3 and CampoC3 follow at 54 and 55.
        ''' </summary>
        Public Property CampoA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 54. A failed read reports both the column CampoB3 and the table
        ''' DtCapturadores in its message.
        ''' </summary>
        Public Property CampoB3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 56. There is no False fallback, so a DBNull cell throws.
        ''' </summary>
        Public Property Registros3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 57, which is group one's 15 plus 42, returned as stored.
        ''' </summary>
        Public Property NLineasBloque3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 58, then LineaB3 at 59 and LineaC3 at 60.
        ''' </summary>
        Public Property LineaA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 59. During BeginEdit the new value is only proposed until EndEdit
        ''' commits it.
        ''' </summary>
        Public Property LineaB3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 61. Any value the column takes is kept as is.
        ''' </summary>
        Public Property Accion3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 62. On a detached row it returns the default that NewRow put in the
        ''' cell.
        ''' </summary>
        Public Property Rapport3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 63, the last of group three; group four starts at 64.
        ''' </summary>
        Public Property FicheroRapport3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport3' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 64 (43 plus 21), the first of group four. This group's row properties
        ''' also include the IniC, FinC, CampoC and LineaC members.
        ''' </summary>
        Public Property Fichero4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 65. Reading a DBNull cell throws rather than giving False.
        ''' </summary>
        Public Property Posicion4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 66, paired with FinA4 at 67.
        ''' </summary>
        Public Property IniA4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 67. Writing to a row marked Deleted throws from the indexer.
        ''' </summary>
        Public Property FinA4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 68. The read uses the row's default version, so inside an edit it
        ''' returns the proposed value.
        ''' </summary>
        Public Property IniB4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 69. A failing read wraps the cast error in a message that names
        ''' FinB4.
        ''' </summary>
        Public Property FinB4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 70, the C-range start that follows IniB4 and FinB4, read and written
        ''' like the A and B pairs.
        ''' </summary>
        Public Property IniC4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniC4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniC4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniC4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 71, completing the C pair just before Separadores4 at 72.
        ''' </summary>
        Public Property FinC4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinC4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinC4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinC4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 72, directly after FinC4.
        ''' </summary>
        Public Property Separadores4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 73, stored as given, including an empty string.
        ''' </summary>
        Public Property Separador4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 74; CampoB4 and CampoC4 follow at 75 and 76.
        ''' </summary>
        Public Property CampoA4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 75. Writing a value the column's constraints refuse throws here and
        ''' leaves the old value.
        ''' </summary>
        Public Property CampoB4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 76, the third Campo value of group four, just before Registros4 at
        ''' 77.
        ''' </summary>
        Public Property CampoC4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoC4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoC4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoC4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 77. A DBNull cell throws StrongTypingException, with the cast failure
        ''' as its inner exception.
        ''' </summary>
        Public Property Registros4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 78, which is 15 plus 63, returned with no range check.
        ''' </summary>
        Public Property NLineasBloque4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 79, followed by LineaB4 at 80 and LineaC4 at 81.
        ''' </summary>
        Public Property LineaA4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 80. Writing it moves an Unchanged row to Modified.
        ''' </summary>
        Public Property LineaB4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 81, the third Linea value of group four, right before Accion4 at 82.
        ''' </summary>
        Public Property LineaC4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaC4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaC4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaC4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 82, stored without interpretation by this class.
        ''' </summary>
        Public Property Accion4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 83. On a fresh detached row it reads the column default, or throws if
        ''' that default is DBNull.
        ''' </summary>
        Public Property Rapport4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 84, the last of group four; group five starts at 85.
        ''' </summary>
        Public Property FicheroRapport4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport4' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 85 (64 plus 21), which opens group five. A DBNull cell throws instead
        ''' of returning text.
        ''' </summary>
        Public Property Fichero5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 86, one place after Fichero5, with no False fallback for DBNull.
        ''' </summary>
        Public Property Posicion5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 87, paired with FinA5 at 88.
        ''' </summary>
        Public Property IniA5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 88. The value before an edit remains readable with
        ''' DataRowVersion.Original.
        ''' </summary>
        Public Property FinA5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 89. A read on a row marked Deleted throws before the cast.
        ''' </summary>
        Public Property IniB5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 90, the last position before the C slots at 91 and 92.
        ''' </summary>
        Public Property FinB5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 93, after IniC5 and FinC5 at 91 and 92.
        ''' </summary>
        Public Property Separadores5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 94. An empty string reads back without error, unlike DBNull.
        ''' </summary>
        Public Property Separador5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 95; CampoB5 follows at 96 and CampoC5 at 97.
        ''' </summary>
        Public Property CampoA5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 96. A failed read names CampoB5 in the StrongTypingException message.
        ''' </summary>
        Public Property CampoB5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 98. A DBNull cell throws rather than reading as False.
        ''' </summary>
        Public Property Registros5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 99 (15 plus 84), returned as stored.
        ''' </summary>
        Public Property NLineasBloque5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 100, with LineaB5 at 101 and LineaC5 at 102.
        ''' </summary>
        Public Property LineaA5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 101. Inside BeginEdit its row events are held back until EndEdit.
        ''' </summary>
        Public Property LineaB5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 103, kept as is with no meaning given here.
        ''' </summary>
        Public Property Accion5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 104. Writing it marks an Unchanged row as Modified.
        ''' </summary>
        Public Property Rapport5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 105, the last of group five; group six starts at 106.
        ''' </summary>
        Public Property FicheroRapport5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport5' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 106 (85 plus 21), which opens group six. DBNull throws
        ''' StrongTypingException naming Fichero6.
        ''' </summary>
        Public Property Fichero6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 107, directly after Fichero6.
        ''' </summary>
        Public Property Posicion6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 108, paired with FinA6 at 109.
        ''' </summary>
        Public Property IniA6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 109. Writing to a deleted row throws from the indexer.
        ''' </summary>
        Public Property FinA6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 110. During an edit the getter returns the proposed value.
        ''' </summary>
        Public Property IniB6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 111, followed by the C slots at 112 and 113.
        ''' </summary>
        Public Property FinB6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 114, after IniC6 and FinC6 at 112 and 113.
        ''' </summary>
        Public Property Separadores6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 115, stored as given, including an empty string.
        ''' </summary>
        Public Property Separador6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 116; CampoB6 is at 117 and CampoC6 at 118.
        ''' </summary>
        Public Property CampoA6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 117. The cast failure is kept as the inner exception when a read
        ''' throws.
        ''' </summary>
        Public Property CampoB6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 119. There is no default for a DBNull cell, so the read throws.
        ''' </summary>
        Public Property Registros6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 120 (15 plus 105), with no check on its range.
        ''' </summary>
        Public Property NLineasBloque6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 121, then LineaB6 at 122 and LineaC6 at 123.
        ''' </summary>
        Public Property LineaA6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 122. CancelEdit discards a value written here inside BeginEdit.
        ''' </summary>
        Public Property LineaB6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 124, stored without interpretation.
        ''' </summary>
        Public Property Accion6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 125. On a detached row it reads the default that NewRow set.
        ''' </summary>
        Public Property Rapport6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 126, the last of group six; group seven starts at 127.
        ''' </summary>
        Public Property FicheroRapport6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport6' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 127 (106 plus 21), which opens group seven. A DBNull cell throws
        ''' instead of returning Nothing.
        ''' </summary>
        Public Property Fichero7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 128. A DBNull read throws rather than reading as False.
        ''' </summary>
        Public Property Posicion7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 129, paired with FinA7 at 130.
        ''' </summary>
        Public Property IniA7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 130. The pre-edit value is still readable through
        ''' DataRowVersion.Original.
        ''' </summary>
        Public Property FinA7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 131. The read throws on a row marked Deleted.
        ''' </summary>
        Public Property IniB7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 132, before the C slots at 133 and 134.
        ''' </summary>
        Public Property FinB7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 135, after IniC7 and FinC7 at 133 and 134.
        ''' </summary>
        Public Property Separadores7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 136. An empty string is a real value; only DBNull throws.
        ''' </summary>
        Public Property Separador7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 137; CampoB7 and CampoC7 follow at 138 and 139.
        ''' </summary>
        Public Property CampoA7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 138. A failed read names CampoB7 in its message.
        ''' </summary>
        Public Property CampoB7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 140, with no False fallback.
        ''' </summary>
        Public Property Registros7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 141 (15 plus 126), returned as stored.
        ''' </summary>
        Public Property NLineasBloque7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 142, with LineaB7 at 143 and LineaC7 at 144.
        ''' </summary>
        Public Property LineaA7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 143. A write here raises the typed Change events once the row is in
        ''' the table.
        ''' </summary>
        Public Property LineaB7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 145, stored and returned as given.
        ''' </summary>
        Public Property Accion7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 146. Writing it moves an Unchanged row to Modified.
        ''' </summary>
        Public Property Rapport7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 147, the last of group seven; group eight starts at 148.
        ''' </summary>
        Public Property FicheroRapport7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport7' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 148 (127 plus 21), which opens group eight. DBNull throws
        ''' StrongTypingException naming Fichero8.
        ''' </summary>
        Public Property Fichero8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 149. A DBNull cell throws.
        ''' </summary>
        Public Property Posicion8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 150, paired with FinA8 at 151.
        ''' </summary>
        Public Property IniA8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 151. Writing to a deleted row throws.
        ''' </summary>
        Public Property FinA8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 152. The proposed value is returned during an edit.
        ''' </summary>
        Public Property IniB8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 153, just before the C slots at 154 and 155.
        ''' </summary>
        Public Property FinB8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 156, after IniC8 and FinC8 at 154 and 155.
        ''' </summary>
        Public Property Separadores8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 157, stored as given, including an empty string.
        ''' </summary>
        Public Property Separador8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 158; CampoB8 is at 159 and CampoC8 at 160.
        ''' </summary>
        Public Property CampoA8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 159. A failed read wraps the InvalidCastException.
        ''' </summary>
        Public Property CampoB8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 161. DBNull is not read as False.
        ''' </summary>
        Public Property Registros8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 162 (15 plus 147), with no range check.
        ''' </summary>
        Public Property NLineasBloque8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 163, then LineaB8 at 164 and LineaC8 at 165.
        ''' </summary>
        Public Property LineaA8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 164. Inside BeginEdit its events wait for EndEdit.
        ''' </summary>
        Public Property LineaB8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 166, with no meaning attached here.
        ''' </summary>
        Public Property Accion8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 167. On a fresh detached row it returns the column default.
        ''' </summary>
        Public Property Rapport8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 168, the last of group eight; group nine starts at 169.
        ''' </summary>
        Public Property FicheroRapport8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport8' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 169 (148 plus 21), which opens the last group. A DBNull cell throws
        ''' instead of returning text.
        ''' </summary>
        Public Property Fichero9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Fichero9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Fichero9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 170, directly after Fichero9.
        ''' </summary>
        Public Property Posicion9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Posicion9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Posicion9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 171, paired with FinA9 at 172.
        ''' </summary>
        Public Property IniA9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniA9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniA9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniA9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 172. The earlier value stays readable with DataRowVersion.Original
        ''' after an edit.
        ''' </summary>
        Public Property FinA9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinA9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinA9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinA9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 173. The read throws on a row marked Deleted.
        ''' </summary>
        Public Property IniB9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.IniB9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IniB9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.IniB9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 174, before the C slots at 175 and 176.
        ''' </summary>
        Public Property FinB9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FinB9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinB9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FinB9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 177, after IniC9 and FinC9 at 175 and 176.
        ''' </summary>
        Public Property Separadores9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separadores9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separadores9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separadores9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 178. Only DBNull throws; an empty string reads back as is.
        ''' </summary>
        Public Property Separador9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Separador9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Separador9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 179; CampoB9 and CampoC9 follow at 180 and 181.
        ''' </summary>
        Public Property CampoA9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoA9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoA9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoA9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 180. A failed read names CampoB9 in its message.
        ''' </summary>
        Public Property CampoB9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.CampoB9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampoB9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.CampoB9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 182, with no False fallback for DBNull.
        ''' </summary>
        Public Property Registros9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Registros9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registros9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Registros9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 183 (15 plus 168), returned as stored.
        ''' </summary>
        Public Property NLineasBloque9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.NLineasBloque9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLineasBloque9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.NLineasBloque9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 184, with LineaB9 at 185 and LineaC9 at 186.
        ''' </summary>
        Public Property LineaA9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaA9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaA9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaA9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 185. CancelEdit discards a value written here during BeginEdit.
        ''' </summary>
        Public Property LineaB9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.LineaB9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaB9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.LineaB9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer at element 187, stored without interpretation.
        ''' </summary>
        Public Property Accion9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Accion9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Accion9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at element 188. Writing it marks an Unchanged row as Modified.
        ''' </summary>
        Public Property Rapport9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.Rapport9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.Rapport9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String at element 189, the last of the 190 values: 1 for Codigo plus 9 groups of 21. A
        ''' DBNull cell throws StrongTypingException naming FicheroRapport9.
        ''' </summary>
        Public Property FicheroRapport9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCapturadores.FicheroRapport9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport9' in table 'DtCapturadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCapturadores.FicheroRapport9Column) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the four typed row events. It holds the typed row and the DataRowAction
    ''' copied from the base event, both fixed at construction and read-only afterwards.
    ''' </summary>
    Public Class DtCapturadoresRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds a reference to the same row object that is in the table. After a Deleted event,
        ''' reading that row's typed properties throws.
        ''' </summary>
        Private eventRow As DtCapturadoresRow

        ''' <summary>
        ''' The action from the base DataRowChangeEventArgs, passed through unchanged by the table's
        ''' OnRow overrides.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Called by the table's four OnRow overrides with e.Row cast to the typed row and with
        ''' e.Action.
        ''' </summary>
        Public Sub New(ByVal row As DtCapturadoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed access to the row, so handlers need no cast of their own.
        ''' </summary>
        Public ReadOnly Property Row() As DtCapturadoresRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Add when a row joins the table, Change for an edit, Delete for a deletion, and Commit or
        ''' Rollback for AcceptChanges and RejectChanges. Handlers branch on this value to tell the
        ''' cases apart.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
