Option Strict Off
Option Explicit On

' Typed DataSet DsPassWords: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPassWords

    ''' <summary>
    ''' Typed PassWords table handed out by the PassWords property. InitClass creates it, and
    ''' InitVars re-reads it from the Tables collection by name, so after a clone or a removal it
    ''' points at the table actually in this set, or at Nothing.
    ''' </summary>
    Private tablePassWords As PassWordsDataTable

    ''' <summary>
    ''' Typed PasswordsDisco table handed out by the PasswordsDisco property. Like tablePassWords,
    ''' it is refreshed by InitVars from Tables("PasswordsDisco") and becomes Nothing once that
    ''' table is no longer in the set.
    ''' </summary>
    Private tablePasswordsDisco As PasswordsDiscoDataTable

    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode. It starts as IncludeSchema, and InitClass
    ''' assigns the same value again, so both the constructor path and the InitializeDerivedDataSet
    ''' path end with it set. Clone copies it onto the copy explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty set holding the two typed tables. The handler is attached only after
    ''' InitClass has added both tables, so those two Adds never reach SchemaChanged. Only changes
    ''' made later to Tables or Relations do.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the whole setup, so the set treats table creation and
        ' handler wiring as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged acts on removals from
        ' either one, and a removed relation also leads to InitVars running again.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) keeps the table off the property grid, and Content visibility makes the
    ''' designer serialize the table's contents rather than the reference. The getter returns the
    ''' cached field without any lookup, so it reflects whatever the last InitClass or InitVars
    ''' stored.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PassWords() As PassWordsDataTable
        Get
            Return Me.tablePassWords
        End Get
    End Property

    ''' <summary>
    ''' Same attributes and behaviour as PassWords. For example, after
    ''' Tables.Remove(ds.PasswordsDisco) the removal runs InitVars, the name lookup finds nothing,
    ''' and this property returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PasswordsDisco() As PasswordsDiscoDataTable
        Get
            Return Me.tablePasswordsDisco
        End Get
    End Property

    ''' <summary>
    ''' Stores and returns the private field with no check, so any enum value set here is what Clone
    ''' copies across to the copy.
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
    ''' Shadows rather than overrides. Code holding a DsPassWords reference sees this member and
    ''' code holding a DataSet sees the base one, but both return the same collection object.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Re-exposes the base relation collection unchanged. Its CollectionChanged event is the second
    ''' source feeding SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Hook the base DataSet calls to populate a derived set. It repeats the constructor's setup
    ''' but does not attach SchemaChanged, so on this path removals do not refresh the cached table
    ''' fields on their own.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone produces a DsPassWords carrying the schema. InitVars then re-points the
    ''' copy's cached fields at the copy's own tables rather than this set's. The serialization mode
    ''' lives in a private field, so it is copied by hand.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPassWords = CType(MyBase.Clone,DsPassWords)
        ' Without this call, cln.PassWords and cln.PasswordsDisco would still return whatever
        ' tables the copy's fields held before, not the tables in cln.Tables.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True). It refreshes both table fields and asks each table still
    ''' present to refresh its own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by its fixed name in the base collection. When initTable is False only
    ''' this set's two fields are refreshed, and the tables' column caches are left as they are. A
    ''' name with no table leaves the field Nothing, and the Nothing check skips that table's
    ''' InitVars.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of Nothing yields Nothing. A table named PassWords that is not a
        ' PassWordsDataTable makes this cast throw InvalidCastException.
        Me.tablePassWords = CType(MyBase.Tables("PassWords"),PassWordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassWords) Is Nothing) Then
                Me.tablePassWords.InitVars
            End If
        End If
        ' Same lookup for the second table. The two lookups are independent, so removing only
        ' PassWords still leaves tablePasswordsDisco bound.
        Me.tablePasswordsDisco = CType(MyBase.Tables("PasswordsDisco"),PasswordsDiscoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePasswordsDisco) Is Nothing) Then
                Me.tablePasswordsDisco.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared setup for the constructor and InitializeDerivedDataSet. It names the set, sets its
    ''' XML prefix and namespace, turns constraint checking on, and creates and adds the two tables
    ''' in a fixed order: PassWords first (index 0), then PasswordsDisco (index 1).
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPassWords"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPassWords.xsd"
        ' With EnforceConstraints True, a row that breaks a table constraint is rejected when it
        ' is added or changed, instead of being caught later.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' A fresh table object is created on every call. Calling InitClass twice on one set would
        ' try to add a second table with the same name.
        Me.tablePassWords = New PassWordsDataTable()
        MyBase.Tables.Add(Me.tablePassWords)
        Me.tablePasswordsDisco = New PasswordsDiscoDataTable()
        MyBase.Tables.Add(Me.tablePasswordsDisco)
    End Sub

    ''' <summary>
    ''' Rebinds only on Remove actions. Adds are ignored, so a table added later under one of the
    ''' two names is not picked up until InitVars runs again, for example through Clone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the PassWords row events. The args already carry the row cast to PassWordsRow,
    ''' so handlers need no cast of their own.
    ''' </summary>
    Public Delegate Sub PassWordsRowChangeEventHandler(ByVal sender As Object, ByVal e As PassWordsRowChangeEvent)

    ''' <summary>
    ''' Signature of the PasswordsDisco row events. Its args class exposes the typed row and the
    ''' DataRowAction unchanged.
    ''' </summary>
    Public Delegate Sub PasswordsDiscoRowChangeEventHandler(ByVal sender As Object, ByVal e As PasswordsDiscoRowChangeEvent)

    Partial Public Class PassWordsDataTable

        ''' <summary>
        ''' Returns the cached Ficheros_Iva column, so PassWordsRow.Ficheros_Iva indexes the row by
        ''' column object rather than by name.
        ''' </summary>
        Public ReadOnly Property Ficheros_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Iva
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Pass it to row.IsNull before reading
        ''' PassWordsRow.Ficheros_FormasPago, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_FormasPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_FormasPago
            End Get
        End Property

        ''' <summary>
        ''' Column for Ficheros_Impresoras. row(table.Ficheros_ImpresorasColumn,
        ''' DataRowVersion.Original) gives the value from before an edit that has not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Ficheros_ImpresorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Impresoras
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing, the indexer
        ''' calls inside PassWordsRow.Ficheros_Locales fail.
        ''' </summary>
        Public ReadOnly Property Ficheros_LocalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Locales
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Ficheros_TiposMoneda column for change checks or binding. It is the
        ''' column PassWordsRow.Ficheros_TiposMoneda casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Ficheros_TiposMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_TiposMoneda
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_Turnos column, so PassWordsRow.Ficheros_Turnos avoids a name
        ''' lookup on every get and set.
        ''' </summary>
        Public ReadOnly Property Ficheros_TurnosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Turnos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Use it with row.IsNull before reading
        ''' PassWordsRow.Ficheros_Poblaciones, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_PoblacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Poblaciones
            End Get
        End Property

        ''' <summary>
        ''' Column for Ficheros_Empleados. Reading it with DataRowVersion.Original gives the value
        ''' as loaded, before any pending change.
        ''' </summary>
        Public ReadOnly Property Ficheros_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Empleados
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing, the indexer
        ''' calls inside PassWordsRow.Ficheros_Salones fail.
        ''' </summary>
        Public ReadOnly Property Ficheros_SalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Salones
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Ficheros_DisenoSalones column, the one
        ''' PassWordsRow.Ficheros_DisenoSalones reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Ficheros_DisenoSalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_DisenoSalones
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_Clientes column, so PassWordsRow.Ficheros_Clientes indexes
        ''' by column object rather than by name.
        ''' </summary>
        Public ReadOnly Property Ficheros_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Clientes
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before using
        ''' PassWordsRow.Ficheros_ParamGenerales, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_ParamGeneralesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_ParamGenerales
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_Departamentos. With DataRowVersion.Original it reads the pre-edit
        ''' value of the cell.
        ''' </summary>
        Public ReadOnly Property DepArt_DepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Departamentos
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing, the indexer
        ''' calls inside PassWordsRow.DepArt_PerfilComentarios fail.
        ''' </summary>
        Public ReadOnly Property DepArt_PerfilComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_PerfilComentarios
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_Articulos column, the one PassWordsRow.DepArt_Articulos casts
        ''' to Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Articulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_PerfilDepArt column, so PassWordsRow.DepArt_PerfilDepArt needs
        ''' no name lookup per access.
        ''' </summary>
        Public ReadOnly Property DepArt_PerfilDepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_PerfilDepArt
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before reading
        ''' PassWordsRow.DepArt_GruposComentarios, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_GruposComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_GruposComentarios
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_Comentarios. With DataRowVersion.Original the row indexer returns the
        ''' cell as it was before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property DepArt_ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Comentarios
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_GruposMenu's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property DepArt_GruposMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_GruposMenu
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_Menus column, the one PassWordsRow.DepArt_Menus reads as a
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_MenusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Menus
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_FastFood column, so PassWordsRow.DepArt_FastFood indexes by
        ''' object instead of by name.
        ''' </summary>
        Public ReadOnly Property DepArt_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_FastFood
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Pair it with row.IsNull before reading
        ''' PassWordsRow.DepArt_MaxiPantallas, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_MaxiPantallasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_MaxiPantallas
            End Get
        End Property

        ''' <summary>
        ''' Column for Tpv_TpvTactil. DataRowVersion.Original through this column shows the value
        ''' from before a pending edit.
        ''' </summary>
        Public ReadOnly Property Tpv_TpvTactilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpv_TpvTactil
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Comunic_Config_Central fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Comunic_Config_CentralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Config_Central
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Comunic_Config_Terminal column, the one
        ''' PassWordsRow.Comunic_Config_Terminal casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Comunic_Config_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Config_Terminal
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Comunic_Config_Plantilla column, so
        ''' PassWordsRow.Comunic_Config_Plantilla avoids a lookup by name.
        ''' </summary>
        Public ReadOnly Property Comunic_Config_PlantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Config_Plantilla
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it tells whether
        ''' PassWordsRow.Comunic_Envio_Ventas would throw.
        ''' </summary>
        Public ReadOnly Property Comunic_Envio_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Envio_Ventas
            End Get
        End Property

        ''' <summary>
        ''' Column for Comunic_Envio_Datos. Reading it with DataRowVersion.Original returns the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Comunic_Envio_DatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Envio_Datos
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Comunic_Recepcion's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Comunic_RecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Recepcion
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Comunic_Envio_Prog column, the one PassWordsRow.Comunic_Envio_Prog
        ''' reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Comunic_Envio_ProgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Envio_Prog
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Comunic_Recepcion_Progra column, so
        ''' PassWordsRow.Comunic_Recepcion_Progra indexes by object.
        ''' </summary>
        Public ReadOnly Property Comunic_Recepcion_PrograColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Recepcion_Progra
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before
        ''' PassWordsRow.ConfigTPV_ParamTerminal, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_ParamTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_ParamTerminal
            End Get
        End Property

        ''' <summary>
        ''' Column for ConfigTPV_EmpleadoTerm. DataRowVersion.Original through it gives the pre-edit
        ''' value.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_EmpleadoTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_EmpleadoTerm
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.ConfigTPV_HoraFeliz fails at its indexer.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_HoraFelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_HoraFeliz
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the ConfigTPV_ImpAuxiliares column, the one
        ''' PassWordsRow.ConfigTPV_ImpAuxiliares casts to Boolean.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_ImpAuxiliaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_ImpAuxiliares
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached ConfigTPV_Botonera column, so PassWordsRow.ConfigTPV_Botonera needs
        ''' no name lookup per access.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_BotoneraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_Botonera
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before reading
        ''' PassWordsRow.Stock_Proveedores, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_ProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Proveedores
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_Almacenes. Read it with DataRowVersion.Original to get the value from
        ''' before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property Stock_AlmacenesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Almacenes
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_MotivosTraspaso's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Stock_MotivosTraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_MotivosTraspaso
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stock_Familias column, the one PassWordsRow.Stock_Familias reads as a
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property Stock_FamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Familias
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stock_SubFamilias column, so PassWordsRow.Stock_SubFamilias avoids a
        ''' name lookup.
        ''' </summary>
        Public ReadOnly Property Stock_SubFamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_SubFamilias
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards a read of
        ''' PassWordsRow.Stock_Articulos, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Articulos
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_TraspasoAlmacen. DataRowVersion.Original returns its cell as it was
        ''' before pending edits.
        ''' </summary>
        Public ReadOnly Property Stock_TraspasoAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_TraspasoAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_Regularizacion fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Stock_RegularizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Regularizacion
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stock_Fabricacion column, the one PassWordsRow.Stock_Fabricacion casts
        ''' to Boolean.
        ''' </summary>
        Public ReadOnly Property Stock_FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Fabricacion
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stock_ResumenVentas column, so PassWordsRow.Stock_ResumenVentas
        ''' indexes by object.
        ''' </summary>
        Public ReadOnly Property Stock_ResumenVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_ResumenVentas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Stock_TraspasoVentas, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_TraspasoVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_TraspasoVentas
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_Pedidos. With DataRowVersion.Original it reads the value last accepted.
        ''' </summary>
        Public ReadOnly Property Stock_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Pedidos
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_Albaranes' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Stock_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Albaranes
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stock_Facturas column, the one PassWordsRow.Stock_Facturas reads as a
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property Stock_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Facturas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stock_PlantillaPedidos column, so PassWordsRow.Stock_PlantillaPedidos
        ''' needs no lookup by name.
        ''' </summary>
        Public ReadOnly Property Stock_PlantillaPedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_PlantillaPedidos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Stock_BorradorTotal, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_BorradorTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_BorradorTotal
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_Regenerador. DataRowVersion.Original through it shows the pre-edit
        ''' value.
        ''' </summary>
        Public ReadOnly Property Stock_RegeneradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Regenerador
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_Configuracion_Basica fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_Configuracion_BasicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Configuracion_Basica
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_Configuracion_Avanzada column, the one its row property
        ''' casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_Configuracion_AvanzadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Configuracion_Avanzada
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_Conectar_a column, so PassWordsRow.Utilidades_Conectar_a
        ''' indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_Conectar_aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Conectar_a
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Utilidades_Conexiones_OffLine, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_Conexiones_OffLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Conexiones_OffLine
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_TermDefecto. Reading it with DataRowVersion.Original returns the
        ''' last accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_TermDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_TermDefecto
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_DisImpDriver's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_DisImpDriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_DisImpDriver
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_DisImpMatricial column, the one
        ''' PassWordsRow.Utilidades_DisImpMatricial reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_DisImpMatricialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_DisImpMatricial
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ReabrirTurnos column, so
        ''' PassWordsRow.Utilidades_ReabrirTurnos avoids a name lookup.
        ''' </summary>
        Public ReadOnly Property Utilidades_ReabrirTurnosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ReabrirTurnos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_Passwords, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_PasswordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Passwords
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_Borradores. DataRowVersion.Original returns its cell from before
        ''' pending edits.
        ''' </summary>
        Public ReadOnly Property Utilidades_BorradoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Borradores
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ParamCC fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_ParamCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ParamCC
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_CintaControl column, the one
        ''' PassWordsRow.Utilidades_CintaControl casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_CintaControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_CintaControl
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_CopiasSeguridad column, so
        ''' PassWordsRow.Utilidades_CopiasSeguridad indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_CopiasSeguridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_CopiasSeguridad
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Utilidades_ActivarLicencia, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ActivarLicenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ActivarLicencia
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_EnvLocalTaC. With DataRowVersion.Original it reads the pre-edit
        ''' value.
        ''' </summary>
        Public ReadOnly Property Utilidades_EnvLocalTaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_EnvLocalTaC
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_EnvLocalCaT's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_EnvLocalCaTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_EnvLocalCaT
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Factur_Facturacion column, the one PassWordsRow.Factur_Facturacion
        ''' reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Factur_FacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_Facturacion
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Factur_ConsultaDocumentos column, so
        ''' PassWordsRow.Factur_ConsultaDocumentos needs no name lookup.
        ''' </summary>
        Public ReadOnly Property Factur_ConsultaDocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_ConsultaDocumentos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards PassWordsRow.Factur_Listados,
        ''' which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Factur_ListadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_Listados
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_ConfBalanzas. DataRowVersion.Original through it gives the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfBalanzasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfBalanzas
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfGrabadoras fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfGrabadorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfGrabadoras
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfPulseras column, the one
        ''' PassWordsRow.Utilidades_ConfPulseras casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfPulserasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfPulseras
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ConfHuella column, so PassWordsRow.Utilidades_ConfHuella
        ''' indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfHuellaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfHuella
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_GrabacionTarjetas, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_GrabacionTarjetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_GrabacionTarjetas
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_Fidelizacion_Puntos. Read it with DataRowVersion.Original for the
        ''' value from before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property Utilidades_Fidelizacion_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Fidelizacion_Puntos
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_Config_Importacion's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_ImportacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_Importacion
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stock_Desactualizar_Ventas column, the one
        ''' PassWordsRow.Stock_Desactualizar_Ventas reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Stock_Desactualizar_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Desactualizar_Ventas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stock_Tipos_Albaran column, so PassWordsRow.Stock_Tipos_Albaran
        ''' avoids a lookup by name.
        ''' </summary>
        Public ReadOnly Property Stock_Tipos_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Tipos_Albaran
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Stock_Entrada_Inicial, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_Entrada_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Entrada_Inicial
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_Comprobacion. DataRowVersion.Original returns its pre-edit value.
        ''' </summary>
        Public ReadOnly Property Stock_ComprobacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Comprobacion
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_Inventario fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Stock_InventarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Inventario
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stock_Entrada column, the one PassWordsRow.Stock_Entrada casts to
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property Stock_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Entrada
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stock_Modif_Precios_Fichero column, so its row property indexes by
        ''' object rather than by name.
        ''' </summary>
        Public ReadOnly Property Stock_Modif_Precios_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Modif_Precios_Fichero
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Ficheros_TipoEmpleado, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_TipoEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_TipoEmpleado
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_CP_Entrada_Salida. With DataRowVersion.Original it reads the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_CP_Entrada_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_CP_Entrada_Salida
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_CP_Listados' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_CP_ListadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_CP_Listados
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_Config_Galvonia column, the one
        ''' PassWordsRow.Utilidades_Config_Galvonia reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_GalvoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_Galvonia
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ImporExpor_Datos column, so
        ''' PassWordsRow.Utilidades_ImporExpor_Datos needs no name lookup.
        ''' </summary>
        Public ReadOnly Property Utilidades_ImporExpor_DatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ImporExpor_Datos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.DepArt_Modif_Masiva_Plus, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_Modif_Masiva_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Modif_Masiva_Plus
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_Modif_Masiva_PerfilesPlus. DataRowVersion.Original through it gives
        ''' the value before pending edits.
        ''' </summary>
        Public ReadOnly Property DepArt_Modif_Masiva_PerfilesPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Modif_Masiva_PerfilesPlus
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Ficheros_Calles_SDO fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Ficheros_Calles_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Calles_SDO
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Ficheros_Repartidores_SDO column, the one
        ''' PassWordsRow.Ficheros_Repartidores_SDO casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Ficheros_Repartidores_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Repartidores_SDO
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_Zonas_SDO column, so PassWordsRow.Ficheros_Zonas_SDO indexes
        ''' by object.
        ''' </summary>
        Public ReadOnly Property Ficheros_Zonas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Zonas_SDO
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Ficheros_Clientes_SDO, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_Clientes_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Clientes_SDO
            End Get
        End Property

        ''' <summary>
        ''' Column for Ficheros_Config_SDO. Read with DataRowVersion.Original, it returns the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Ficheros_Config_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Config_SDO
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Comunic_Envio_Instan's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Comunic_Envio_InstanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Envio_Instan
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Comunic_Recepcion_Instan column, the one
        ''' PassWordsRow.Comunic_Recepcion_Instan reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Comunic_Recepcion_InstanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Recepcion_Instan
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Comunic_Conectar_a column, so PassWordsRow.Comunic_Conectar_a avoids
        ''' a name lookup.
        ''' </summary>
        Public ReadOnly Property Comunic_Conectar_aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Conectar_a
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Comunic_Raport_Envio, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Comunic_Raport_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Raport_Envio
            End Get
        End Property

        ''' <summary>
        ''' Column for Comunic_Raport_Recepcion. DataRowVersion.Original returns its cell from
        ''' before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property Comunic_Raport_RecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Raport_Recepcion
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_PrePedidos fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Stock_PrePedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_PrePedidos
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stock_VisorRapports column, the one PassWordsRow.Stock_VisorRapports
        ''' casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Stock_VisorRapportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_VisorRapports
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_Config_PDA column, so PassWordsRow.Utilidades_Config_PDA
        ''' indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_PDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_PDA
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_Config_PGC, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_PGC
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_Traspaso_PGC. With DataRowVersion.Original it reads the pre-edit
        ''' value.
        ''' </summary>
        Public ReadOnly Property Utilidades_Traspaso_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Traspaso_PGC
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_FusionCortesRed's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_FusionCortesRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_FusionCortesRed
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfigLabware column, the one
        ''' PassWordsRow.Utilidades_ConfigLabware reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigLabwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigLabware
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stock_PedidosCentral column, so PassWordsRow.Stock_PedidosCentral
        ''' needs no lookup by name.
        ''' </summary>
        Public ReadOnly Property Stock_PedidosCentralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_PedidosCentral
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Utilidades_ConectarBdpClassic, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConectarBdpClassicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConectarBdpClassic
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_ActualizarDatosDelCalT. DataRowVersion.Original through it shows
        ''' the last accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_ActualizarDatosDelCalTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ActualizarDatosDelCalT
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_PerfilPlusGrafico fails at its indexer.
        ''' </summary>
        Public ReadOnly Property DepArt_PerfilPlusGraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_PerfilPlusGrafico
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Ficheros_Series column, the one PassWordsRow.Ficheros_Series casts to
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property Ficheros_SeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Series
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Factur_SelecAlba column, so PassWordsRow.Factur_SelecAlba indexes by
        ''' object.
        ''' </summary>
        Public ReadOnly Property Factur_SelecAlbaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_SelecAlba
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Utilidades_ConfigPossControl, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigPossControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigPossControl
            End Get
        End Property

        ''' <summary>
        ''' Column for Gestion_AgenciasTransporte. Read it with DataRowVersion.Original for the
        ''' pre-edit value.
        ''' </summary>
        Public ReadOnly Property Gestion_AgenciasTransporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_AgenciasTransporte
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Gestion_Zonas' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Gestion_ZonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Zonas
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Gestion_Representantes column, the one
        ''' PassWordsRow.Gestion_Representantes reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Gestion_RepresentantesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Representantes
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gestion_TiposRemesas column, so PassWordsRow.Gestion_TiposRemesas
        ''' avoids a name lookup.
        ''' </summary>
        Public ReadOnly Property Gestion_TiposRemesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_TiposRemesas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Gestion_TiposClientes, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Gestion_TiposClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_TiposClientes
            End Get
        End Property

        ''' <summary>
        ''' Column for Gestion_MediosCobros. DataRowVersion.Original returns the value last
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Gestion_MediosCobrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_MediosCobros
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Gestion_Tarifas fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Gestion_TarifasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Tarifas
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Gestion_TiposArticulos column, the one
        ''' PassWordsRow.Gestion_TiposArticulos casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Gestion_TiposArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_TiposArticulos
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gestion_Marcas column, so PassWordsRow.Gestion_Marcas indexes by
        ''' object.
        ''' </summary>
        Public ReadOnly Property Gestion_MarcasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Marcas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Gestion_Clientes, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Gestion_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Clientes
            End Get
        End Property

        ''' <summary>
        ''' Column for Gestion_Albaranes. With DataRowVersion.Original it reads the cell before
        ''' pending edits.
        ''' </summary>
        Public ReadOnly Property Gestion_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Albaranes
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Gestion_Pedidos' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Gestion_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Pedidos
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Gestion_Facturas column, the one PassWordsRow.Gestion_Facturas reads
        ''' as a Boolean.
        ''' </summary>
        Public ReadOnly Property Gestion_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Facturas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gestion_Presupuestos column, so PassWordsRow.Gestion_Presupuestos
        ''' needs no name lookup.
        ''' </summary>
        Public ReadOnly Property Gestion_PresupuestosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Presupuestos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Gestion_PedidosProgramados, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Gestion_PedidosProgramadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_PedidosProgramados
            End Get
        End Property

        ''' <summary>
        ''' Column for Gestion_FacturacionFechas. DataRowVersion.Original through it gives the
        ''' pre-edit value.
        ''' </summary>
        Public ReadOnly Property Gestion_FacturacionFechasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_FacturacionFechas
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Gestion_FacturacionSeleccion fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Gestion_FacturacionSeleccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_FacturacionSeleccion
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Gestion_Remesas column, the one PassWordsRow.Gestion_Remesas casts to
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property Gestion_RemesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Remesas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gestion_Cobros column, so PassWordsRow.Gestion_Cobros indexes by
        ''' object.
        ''' </summary>
        Public ReadOnly Property Gestion_CobrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Cobros
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Gestion_CtaCorriente, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Gestion_CtaCorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_CtaCorriente
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_Trazabilidad. Read with DataRowVersion.Original, it gives the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Stock_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Trazabilidad
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_NumeracionClientes' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_NumeracionClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_NumeracionClientes
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Gestion_Listados column, the one PassWordsRow.Gestion_Listados reads
        ''' as a Boolean.
        ''' </summary>
        Public ReadOnly Property Gestion_ListadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_Listados
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_Multiempresa column, so
        ''' PassWordsRow.Utilidades_Multiempresa avoids a lookup by name.
        ''' </summary>
        Public ReadOnly Property Utilidades_MultiempresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Multiempresa
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Gestion_EnviosPDF, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Gestion_EnviosPDFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_EnviosPDF
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_Etiquetas. DataRowVersion.Original returns its value from before
        ''' unaccepted edits.
        ''' </summary>
        Public ReadOnly Property Stock_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Etiquetas
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Comunic_ReenvioDatosGestion fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Comunic_ReenvioDatosGestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_ReenvioDatosGestion
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_ModifTarifas column, the one PassWordsRow.DepArt_ModifTarifas
        ''' casts to Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_ModifTarifasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModifTarifas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_PasarelaPago column, so
        ''' PassWordsRow.Utilidades_PasarelaPago indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_PasarelaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_PasarelaPago
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Utilidades_ConfigSMS, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigSMS
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_Segunda_Pantalla. With DataRowVersion.Original it reads the
        ''' pre-edit value.
        ''' </summary>
        Public ReadOnly Property Utilidades_Segunda_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Segunda_Pantalla
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ListadosEspeciales' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_ListadosEspecialesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ListadosEspeciales
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Comunic_PlantillaRecepcion column, the one
        ''' PassWordsRow.Comunic_PlantillaRecepcion reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Comunic_PlantillaRecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_PlantillaRecepcion
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_RelacionesPublicas column, so
        ''' PassWordsRow.Ficheros_RelacionesPublicas needs no name lookup.
        ''' </summary>
        Public ReadOnly Property Ficheros_RelacionesPublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_RelacionesPublicas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_ListadosExternos, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ListadosExternosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ListadosExternos
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_ModMasivaOfertas. DataRowVersion.Original through it shows the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property DepArt_ModMasivaOfertasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModMasivaOfertas
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Gestion_ModMasivaClientes fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Gestion_ModMasivaClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_ModMasivaClientes
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_CopiasProgramadas column, the one
        ''' PassWordsRow.Utilidades_CopiasProgramadas casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_CopiasProgramadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_CopiasProgramadas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_ConfigGuardarropa column, so
        ''' PassWordsRow.Ficheros_ConfigGuardarropa indexes by object.
        ''' </summary>
        Public ReadOnly Property Ficheros_ConfigGuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_ConfigGuardarropa
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Utilidades_ConfigPuestaACero, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigPuestaACeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigPuestaACero
            End Get
        End Property

        ''' <summary>
        ''' Column for Ficheros_DefinicionPlanning. Read it with DataRowVersion.Original for the
        ''' cell from before pending edits.
        ''' </summary>
        Public ReadOnly Property Ficheros_DefinicionPlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_DefinicionPlanning
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_Bonos' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property DepArt_BonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Bonos
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_Tratamientos column, the one PassWordsRow.DepArt_Tratamientos
        ''' reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Tratamientos
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_FichaSalud column, so PassWordsRow.Ficheros_FichaSalud
        ''' avoids a name lookup.
        ''' </summary>
        Public ReadOnly Property Ficheros_FichaSaludColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_FichaSalud
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_Consulta_Planning column.
        ''' row(table.Ficheros_Consulta_PlanningColumn) yields an Object, which is DBNull.Value when
        ''' the cell is empty, so callers cast it themselves.
        ''' </summary>
        Public ReadOnly Property Ficheros_Consulta_PlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Consulta_Planning
            End Get
        End Property

        ''' <summary>
        ''' Column for Ficheros_Historial. row.IsNull with it tells whether
        ''' PassWordsRow.Ficheros_Historial would throw.
        ''' </summary>
        Public ReadOnly Property Ficheros_HistorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Historial
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_Acceso_Clientes fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_Acceso_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Acceso_Clientes
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Stocks_Num_Series column, the one PassWordsRow.Stocks_Num_Series casts
        ''' to Boolean.
        ''' </summary>
        Public ReadOnly Property Stocks_Num_SeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStocks_Num_Series
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Stocks_Fabricacion_NSeries column, so
        ''' PassWordsRow.Stocks_Fabricacion_NSeries indexes by object.
        ''' </summary>
        Public ReadOnly Property Stocks_Fabricacion_NSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStocks_Fabricacion_NSeries
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_TeclasTPV, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_TeclasTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_TeclasTPV
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_Temporadas. DataRowVersion.Original returns the last accepted value.
        ''' </summary>
        Public ReadOnly Property DepArt_TemporadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Temporadas
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_DefinicionPlantillas' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property DepArt_DefinicionPlantillasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_DefinicionPlantillas
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_ActivarRebajas column, the one
        ''' PassWordsRow.DepArt_ActivarRebajas reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_ActivarRebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ActivarRebajas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Factur_ConfigRemesas column, so PassWordsRow.Factur_ConfigRemesas
        ''' needs no lookup by name.
        ''' </summary>
        Public ReadOnly Property Factur_ConfigRemesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_ConfigRemesas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Factur_Remesas, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Factur_RemesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_Remesas
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_ConfigLectorTarjetas. With DataRowVersion.Original it reads the
        ''' pre-edit value.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigLectorTarjetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigLectorTarjetas
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfigRecargaMovil fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigRecargaMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigRecargaMovil
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Comunic_ConsultaStockOnLine column, the one
        ''' PassWordsRow.Comunic_ConsultaStockOnLine casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Comunic_ConsultaStockOnLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_ConsultaStockOnLine
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_Modistas column, so PassWordsRow.Ficheros_Modistas indexes
        ''' by object.
        ''' </summary>
        Public ReadOnly Property Ficheros_ModistasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Modistas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Stock_ConsultaStockOnLine, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_ConsultaStockOnLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_ConsultaStockOnLine
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_VisualizHistComprobacion. DataRowVersion.Original through it gives the
        ''' value before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property Stock_VisualizHistComprobacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_VisualizHistComprobacion
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_ModifMasivaStockMinMax's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Stock_ModifMasivaStockMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_ModifMasivaStockMinMax
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfigCajonAut column, the one
        ''' PassWordsRow.Utilidades_ConfigCajonAut reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigCajonAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigCajonAut
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_DevuloIVA column, so PassWordsRow.Utilidades_DevuloIVA
        ''' avoids a name lookup.
        ''' </summary>
        Public ReadOnly Property Utilidades_DevuloIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_DevuloIVA
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_PerfilListados, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_PerfilListadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_PerfilListados
            End Get
        End Property

        ''' <summary>
        ''' Column for ConfigTPV_GruposTerminales. Read with DataRowVersion.Original, it returns the
        ''' last accepted value.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_GruposTerminalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_GruposTerminales
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfigAndroid fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigAndroidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigAndroid
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfigCartaElectronica column, the one its row property
        ''' casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigCartaElectronicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigCartaElectronica
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_ArticulosCartaElectronica column, so its row property indexes
        ''' by object rather than by name.
        ''' </summary>
        Public ReadOnly Property DepArt_ArticulosCartaElectronicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ArticulosCartaElectronica
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Stock_CopiarStockMinMax, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Stock_CopiarStockMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_CopiarStockMinMax
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_PlantillaPedCentral. DataRowVersion.Original returns its pre-edit
        ''' value.
        ''' </summary>
        Public ReadOnly Property Stock_PlantillaPedCentralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_PlantillaPedCentral
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_ComentAbonosAnulaciones' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property DepArt_ComentAbonosAnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ComentAbonosAnulaciones
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_ConfigPreciosProg column, the one
        ''' PassWordsRow.DepArt_ConfigPreciosProg reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_ConfigPreciosProgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ConfigPreciosProg
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_Config_Jalterix column, so
        ''' PassWordsRow.Utilidades_Config_Jalterix needs no name lookup.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_JalterixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_Jalterix
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Utilidades_Config_SegurWifi, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_SegurWifiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_SegurWifi
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_Config_BalAutoventa. With DataRowVersion.Original it reads the
        ''' last accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_BalAutoventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_BalAutoventa
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfigBalEmpaquetado fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigBalEmpaquetadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigBalEmpaquetado
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Tpv_Empaquetado column, the one PassWordsRow.Tpv_Empaquetado casts to
        ''' Boolean.
        ''' </summary>
        Public ReadOnly Property Tpv_EmpaquetadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpv_Empaquetado
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Tpv_Autoventa column, so PassWordsRow.Tpv_Autoventa indexes by
        ''' object.
        ''' </summary>
        Public ReadOnly Property Tpv_AutoventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpv_Autoventa
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.General_AccesoSoloEmpaquetado, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property General_AccesoSoloEmpaquetadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_AccesoSoloEmpaquetado
            End Get
        End Property

        ''' <summary>
        ''' Column for General_AccesoSoloAutoventa. DataRowVersion.Original through it gives the
        ''' value from before pending edits.
        ''' </summary>
        Public ReadOnly Property General_AccesoSoloAutoventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_AccesoSoloAutoventa
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfigMensajeria's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigMensajeriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigMensajeria
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_Sugerencias column, the one PassWordsRow.DepArt_Sugerencias
        ''' reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_SugerenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Sugerencias
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_ArticulosIdiomas column, so
        ''' PassWordsRow.DepArt_ArticulosIdiomas avoids a lookup by name.
        ''' </summary>
        Public ReadOnly Property DepArt_ArticulosIdiomasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ArticulosIdiomas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Ficheros_Idiomas, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_IdiomasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_Idiomas
            End Get
        End Property

        ''' <summary>
        ''' Column for ConfigTPV_FacturacionPorDepar. Read it with DataRowVersion.Original for the
        ''' pre-edit value.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_FacturacionPorDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_FacturacionPorDepar
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Factur_ReimpresionFra fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Factur_ReimpresionFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactur_ReimpresionFra
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_LineReport column, the one
        ''' PassWordsRow.Utilidades_LineReport casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_LineReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_LineReport
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ResolucionPantalla column, so
        ''' PassWordsRow.Utilidades_ResolucionPantalla indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_ResolucionPantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ResolucionPantalla
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.DepArt_AvisosCocina, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_AvisosCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_AvisosCocina
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_Packs. DataRowVersion.Original returns the last accepted value.
        ''' </summary>
        Public ReadOnly Property DepArt_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Packs
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_Config_Vending's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_Vending
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_Est_castaElectronica column, the one
        ''' PassWordsRow.Utilidades_Est_castaElectronica reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_Est_castaElectronicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Est_castaElectronica
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_ModManualOfertas column, so
        ''' PassWordsRow.DepArt_ModManualOfertas needs no name lookup.
        ''' </summary>
        Public ReadOnly Property DepArt_ModManualOfertasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModManualOfertas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.DepArt_PerfilSuplementos, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_PerfilSuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_PerfilSuplementos
            End Get
        End Property

        ''' <summary>
        ''' Column for DepArt_EntradaRapidaPlus. With DataRowVersion.Original it reads the cell from
        ''' before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property DepArt_EntradaRapidaPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_EntradaRapidaPlus
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_ModifPreciosPlus fails at its indexer.
        ''' </summary>
        Public ReadOnly Property DepArt_ModifPreciosPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModifPreciosPlus
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_EntradaRapidaCodAlt column, the one
        ''' PassWordsRow.DepArt_EntradaRapidaCodAlt casts to Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_EntradaRapidaCodAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_EntradaRapidaCodAlt
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_Alergias column, so PassWordsRow.DepArt_Alergias indexes by
        ''' object.
        ''' </summary>
        Public ReadOnly Property DepArt_AlergiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Alergias
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Utilidades_ConfigSuTurno, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigSuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigSuTurno
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_ConfigContadorInformes. DataRowVersion.Original through it shows
        ''' the pre-edit value.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigContadorInformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigContadorInformes
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_ActPreciosAlbaranes' indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Stock_ActPreciosAlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_ActPreciosAlbaranes
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_EnvioSMSAniversarios column, the one its row property reads
        ''' as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_EnvioSMSAniversariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_EnvioSMSAniversarios
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ConfigJalsavelnda column, so
        ''' PassWordsRow.Utilidades_ConfigJalsavelnda avoids a name lookup.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigJalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigJalsavelnda
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Utilidades_ArrancarPararJalsavelnda, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ArrancarPararJalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ArrancarPararJalsavelnda
            End Get
        End Property

        ''' <summary>
        ''' Column for Ficheros_ConfigEncargos. Read with DataRowVersion.Original, it gives the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Ficheros_ConfigEncargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_ConfigEncargos
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfigNoMasTickets fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigNoMasTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigNoMasTickets
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the DepArt_Almacenes_Virtuales column, the one
        ''' PassWordsRow.DepArt_Almacenes_Virtuales casts to Boolean.
        ''' </summary>
        Public ReadOnly Property DepArt_Almacenes_VirtualesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Almacenes_Virtuales
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached ConfigTPV_TeclasMacro column, so PassWordsRow.ConfigTPV_TeclasMacro
        ''' indexes by object.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_TeclasMacroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_TeclasMacro
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_Config_WinHandy, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_Config_WinHandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Config_WinHandy
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_WebLink. DataRowVersion.Original returns its value from before
        ''' pending edits.
        ''' </summary>
        Public ReadOnly Property Utilidades_WebLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_WebLink
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.General_Bloquear_Minimizar's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property General_Bloquear_MinimizarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_Bloquear_Minimizar
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfigLapsopay column, the one
        ''' PassWordsRow.Utilidades_ConfigLapsopay reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigLapsopayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigLapsopay
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached ConfigTPV_ColoresTPV column, so PassWordsRow.ConfigTPV_ColoresTPV
        ''' needs no lookup by name.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_ColoresTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_ColoresTPV
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.DepArt_Perfil_FastFoods, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_Perfil_FastFoodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_Perfil_FastFoods
            End Get
        End Property

        ''' <summary>
        ''' Column for ConfigTPV_EnvioInformesPorEmail. With DataRowVersion.Original it reads the
        ''' pre-edit value.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_EnvioInformesPorEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_EnvioInformesPorEmail
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Stock_InactivadorArticulos fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Stock_InactivadorArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_InactivadorArticulos
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Comunic_Visualizador column, the one PassWordsRow.Comunic_Visualizador
        ''' casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Comunic_VisualizadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Visualizador
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Ficheros_PerfilReservas column, so
        ''' PassWordsRow.Ficheros_PerfilReservas indexes by object.
        ''' </summary>
        Public ReadOnly Property Ficheros_PerfilReservasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_PerfilReservas
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.Ficheros_CalendarioReservas, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Ficheros_CalendarioReservasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheros_CalendarioReservas
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_DatosEmpresa_CP. DataRowVersion.Original through it gives the last
        ''' accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_DatosEmpresa_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_DatosEmpresa_CP
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_MotivosModificacion_CP's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_MotivosModificacion_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_MotivosModificacion_CP
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Conectividad_Sincronizacion column, the one
        ''' PassWordsRow.Conectividad_Sincronizacion reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Conectividad_SincronizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConectividad_Sincronizacion
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached DepArt_ModifGraficos column, so PassWordsRow.DepArt_ModifGraficos
        ''' avoids a name lookup.
        ''' </summary>
        Public ReadOnly Property DepArt_ModifGraficosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModifGraficos
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.Utilidades_ConfigRecever, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigReceverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigRecever
            End Get
        End Property

        ''' <summary>
        ''' Column for Comunic_Config_Capturador. Read it with DataRowVersion.Original for the value
        ''' from before unaccepted edits.
        ''' </summary>
        Public ReadOnly Property Comunic_Config_CapturadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunic_Config_Capturador
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.DepArt_ModifOfertasTda fails at its indexer.
        ''' </summary>
        Public ReadOnly Property DepArt_ModifOfertasTdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModifOfertasTda
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfigSubscripcion column, the one
        ''' PassWordsRow.Utilidades_ConfigSubscripcion casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigSubscripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigSubscripcion
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ConfiguracionTicketBAI column, so its row property indexes
        ''' by object rather than by name.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfiguracionTicketBAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfiguracionTicketBAI
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Utilidades_DocumnetosTicketBAI, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_DocumnetosTicketBAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_DocumnetosTicketBAI
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_VisorTicketBAI. DataRowVersion.Original returns the pre-edit
        ''' value.
        ''' </summary>
        Public ReadOnly Property Utilidades_VisorTicketBAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_VisorTicketBAI
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.ConfigTPV_SeriesTpv's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property ConfigTPV_SeriesTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTPV_SeriesTpv
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_ConfigSyleNex column, the one
        ''' PassWordsRow.Utilidades_ConfigSyleNex reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigSyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigSyleNex
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_VisorBorradosBD column, so
        ''' PassWordsRow.Utilidades_VisorBorradosBD needs no name lookup.
        ''' </summary>
        Public ReadOnly Property Utilidades_VisorBorradosBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_VisorBorradosBD
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. row.IsNull with it guards
        ''' PassWordsRow.ConfigTpv_BloqueoAperturaCaja, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property ConfigTpv_BloqueoAperturaCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigTpv_BloqueoAperturaCaja
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_Gstock. With DataRowVersion.Original it reads the last accepted
        ''' value.
        ''' </summary>
        Public ReadOnly Property Utilidades_GstockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_Gstock
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_CoverManager fails at its indexer.
        ''' </summary>
        Public ReadOnly Property Utilidades_CoverManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_CoverManager
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_FacturasSustitutivas column, the one
        ''' PassWordsRow.Utilidades_FacturasSustitutivas casts to Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_FacturasSustitutivasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_FacturasSustitutivas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ConfigWebHooks column, so
        ''' PassWordsRow.Utilidades_ConfigWebHooks indexes by object.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigWebHooksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigWebHooks
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached General_AccesoSoloEntradaSalidas column. Indexing a row with it
        ''' returns an Object, DBNull.Value for an empty cell, which the caller must test before
        ''' casting.
        ''' </summary>
        Public ReadOnly Property General_AccesoSoloEntradaSalidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_AccesoSoloEntradaSalidas
            End Get
        End Property

        ''' <summary>
        ''' Column for Stock_PagoFacturasCompra. row.IsNull with it tells whether
        ''' PassWordsRow.Stock_PagoFacturasCompra would throw.
        ''' </summary>
        Public ReadOnly Property Stock_PagoFacturasCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_PagoFacturasCompra
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gastos_MediosPagos column. row(table.Gastos_MediosPagosColumn) gives
        ''' an Object that may be DBNull.Value, so test it with row.IsNull before converting.
        ''' </summary>
        Public ReadOnly Property Gastos_MediosPagosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastos_MediosPagos
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gastos_TiposGastos column for use with the row indexer. The result is
        ''' an untyped Object, DBNull.Value when empty.
        ''' </summary>
        Public ReadOnly Property Gastos_TiposGastosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastos_TiposGastos
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gastos_Facturas column. Reading a row through it gives an Object that
        ''' callers convert themselves after a row.IsNull check.
        ''' </summary>
        Public ReadOnly Property Gastos_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastos_Facturas
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Gastos_Transferencias column. Pass it to the row indexer or to
        ''' IsNull. The indexer result is untyped and may be DBNull.Value.
        ''' </summary>
        Public ReadOnly Property Gastos_TransferenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastos_Transferencias
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Check row.IsNull with it before reading
        ''' PassWordsRow.DepArt_ModifPrecioUNArticulo, which throws on DBNull.
        ''' </summary>
        Public ReadOnly Property DepArt_ModifPrecioUNArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepArt_ModifPrecioUNArticulo
            End Get
        End Property

        ''' <summary>
        ''' Column for Gestion_PlantillasRecurrentes. DataRowVersion.Original through it gives the
        ''' value before pending edits.
        ''' </summary>
        Public ReadOnly Property Gestion_PlantillasRecurrentesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestion_PlantillasRecurrentes
            End Get
        End Property

        ''' <summary>
        ''' Plain read of the field with no lookup or check. If the field is Nothing,
        ''' PassWordsRow.Utilidades_ConfigAutoFactura's indexer calls fail.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigAutoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigAutoFactura
            End Get
        End Property

        ''' <summary>
        ''' Gives callers the Utilidades_PublicarAutoFactura column, the one
        ''' PassWordsRow.Utilidades_PublicarAutoFactura reads as a Boolean.
        ''' </summary>
        Public ReadOnly Property Utilidades_PublicarAutoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_PublicarAutoFactura
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Utilidades_ProcesarAutoFactura column, so
        ''' PassWordsRow.Utilidades_ProcesarAutoFactura avoids a lookup by name.
        ''' </summary>
        Public ReadOnly Property Utilidades_ProcesarAutoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ProcesarAutoFactura
            End Get
        End Property

        ''' <summary>
        ''' Same DataColumn on every call. Test row.IsNull with it before
        ''' PassWordsRow.Utilidades_VisorErroresAutoFactura, whose getter throws on DBNull.
        ''' </summary>
        Public ReadOnly Property Utilidades_VisorErroresAutoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_VisorErroresAutoFactura
            End Get
        End Property

        ''' <summary>
        ''' Column for Utilidades_ConfigAdhoc. Read with DataRowVersion.Original, it returns the
        ''' last accepted value.
        ''' </summary>
        Public ReadOnly Property Utilidades_ConfigAdhocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidades_ConfigAdhoc
            End Get
        End Property

        ''' <summary>
        ''' Hidden from the property grid. Rows.Count still includes rows marked Deleted until
        ''' AcceptChanges runs, so for example 3 rows with 1 deleted still report 3.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer over Rows. An index of Count or more makes the collection throw
        ''' IndexOutOfRangeException before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PassWordsRow
            Get
                Return CType(Me.Rows(index),PassWordsRow)
            End Get
        End Property

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast to PassWordsRow succeeds.
        ''' The row stays detached, and out of Rows and Count, until it is added.
        ''' </summary>
        Public Function NewPassWordsRow() As PassWordsRow
            Return CType(Me.NewRow,PassWordsRow)
        End Function

        ''' <summary>
        ''' The base table calls this for each row it creates, including rows made while filling or
        ''' merging. Every row in the table is therefore a PassWordsRow, which the casts in Item and
        ''' the event overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassWordsRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds. It must agree with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassWordsRow)
        End Function

        ''' <summary>
        ''' The base runs first, so plain RowChanged handlers fire before the typed
        ''' PassWordsRowChanged. The action, such as Add, Change or Commit, is passed through
        ''' unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PassWordsRowChanged(Me, New PassWordsRowChangeEvent(CType(e.Row,PassWordsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. Base handlers run first, and if one of them throws,
        ''' the change is abandoned and the typed PassWordsRowChanging is never raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PassWordsRowChanging(Me, New PassWordsRowChangeEvent(CType(e.Row,PassWordsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted. The row passed to handlers is in the Deleted state, so
        ''' its current values can no longer be read through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PassWordsRowDeleted(Me, New PassWordsRowChangeEvent(CType(e.Row,PassWordsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised just before a delete. Throwing from a base RowDeleting handler stops the delete
        ''' and skips the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PassWordsRowDeleting(Me, New PassWordsRowChangeEvent(CType(e.Row,PassWordsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once, like Delete followed by AcceptChanges for that
        ''' row. No Deleted row is left behind for a later update to send.
        ''' </summary>
        Public Sub RemovePassWordsRow(ByVal row As PassWordsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PassWordsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cast once when the row is built, so each typed property reaches its column
        ''' object without casting Me.Table again.
        ''' </summary>
        Private tablePassWords As PassWordsDataTable

        ''' <summary>
        ''' Friend, so rows are built only inside this assembly, through the table's
        ''' NewRowFromBuilder. The builder binds the row to its table before the cast runs, so
        ''' Me.Table is already set.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassWords = CType(Me.Table,PassWordsDataTable)
        End Sub

        ''' <summary>
        ''' Decimal value of Usuario. A DBNull cell fails the CType and is rethrown as
        ''' StrongTypingException with the cast error as inner exception. The setter has no range
        ''' check of its own.
        ''' </summary>
        Public Property Usuario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.UsuarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.UsuarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String value of PassWord. The getter throws StrongTypingException when the cell holds
        ''' DBNull, so callers that allow an empty cell check row.IsNull on that column first.
        ''' </summary>
        Public Property PassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.PassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.PassWordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads General_AccesoSoloTpv as Boolean. DBNull in the cell surfaces as
        ''' StrongTypingException, and the setter stores the given True or False as is.
        ''' </summary>
        Public Property General_AccesoSoloTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.General_AccesoSoloTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'General_AccesoSoloTpv' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.General_AccesoSoloTpvColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads General_AccesoTotal as Boolean. DBNull makes the getter throw, and a Boolean
        ''' parameter cannot carry DBNull, so clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property General_AccesoTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.General_AccesoTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'General_AccesoTotal' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.General_AccesoTotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_Iva cell. A DBNull cell fails the CType and surfaces as
        ''' StrongTypingException, so test row.IsNull(table.Ficheros_IvaColumn) first.
        ''' </summary>
        Public Property Ficheros_Iva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_IvaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Iva' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Ficheros_FormasPago stores a plain Boolean, since Nothing passed here arrives as
        ''' False. Clearing the cell needs row(table.Ficheros_FormasPagoColumn) = DBNull.Value.
        ''' </summary>
        Public Property Ficheros_FormasPago() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_FormasPagoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_FormasPago' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_FormasPagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Ficheros_Impresoras, with the InvalidCastException as inner exception.
        ''' </summary>
        Public Property Ficheros_Impresoras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_ImpresorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Impresoras' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_ImpresorasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Ficheros_Locales on a row already in the table, outside BeginEdit, raises
        ''' RowChanging and RowChanged with Action Change, which the overrides forward to the typed
        ''' events.
        ''' </summary>
        Public Property Ficheros_Locales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_LocalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Locales' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_LocalesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Ficheros_TiposMoneda is only proposed, and the
        ''' change events wait for EndEdit. CancelEdit discards the value.
        ''' </summary>
        Public Property Ficheros_TiposMoneda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_TiposMonedaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_TiposMoneda' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_TiposMonedaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType is a run-time conversion. A DBNull value in
        ''' Ficheros_Turnos is the case that fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ficheros_Turnos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_TurnosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Turnos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_TurnosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_Poblaciones cell. DBNull fails the cast and is reported as
        ''' StrongTypingException, so callers test row.IsNull first.
        ''' </summary>
        Public Property Ficheros_Poblaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_PoblacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Poblaciones' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_PoblacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Ficheros_Empleados cannot store DBNull, because a Boolean parameter turns
        ''' Nothing into False. Use the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Ficheros_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Empleados' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_EmpleadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Ficheros_Salones. DBNull raises
        ''' StrongTypingException carrying the original cast error.
        ''' </summary>
        Public Property Ficheros_Salones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_SalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Salones' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_SalonesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Ficheros_DisenoSalones on an attached row, outside an edit, fires RowChanging
        ''' and then RowChanged with Action Change.
        ''' </summary>
        Public Property Ficheros_DisenoSalones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_DisenoSalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_DisenoSalones' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_DisenoSalonesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Ficheros_Clientes stays proposed until EndEdit. CancelEdit
        ''' restores the previous value.
        ''' </summary>
        Public Property Ficheros_Clientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_ClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Clientes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_ClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The run-time CType under Option Strict Off turns the Ficheros_ParamGenerales cell into a
        ''' Boolean. DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ficheros_ParamGenerales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_ParamGeneralesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_ParamGenerales' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_ParamGeneralesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the DepArt_Departamentos cell. DBNull surfaces as StrongTypingException,
        ''' so test row.IsNull(table.DepArt_DepartamentosColumn) first.
        ''' </summary>
        Public Property DepArt_Departamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_DepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Departamentos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_DepartamentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_PerfilComentarios stores a plain Boolean, with Nothing arriving as False.
        ''' Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property DepArt_PerfilComentarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_PerfilComentariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_PerfilComentarios' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_PerfilComentariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' DepArt_Articulos, with the cast error inside.
        ''' </summary>
        Public Property DepArt_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Articulos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_PerfilDepArt on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property DepArt_PerfilDepArt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_PerfilDepArtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_PerfilDepArt' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_PerfilDepArtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of DepArt_GruposComentarios is only proposed. The
        ''' row events wait for EndEdit, and CancelEdit drops the value.
        ''' </summary>
        Public Property DepArt_GruposComentarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_GruposComentariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_GruposComentarios' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_GruposComentariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the DepArt_Comentarios cell under Option Strict Off. DBNull is what
        ''' fails and comes back as StrongTypingException.
        ''' </summary>
        Public Property DepArt_Comentarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ComentariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Comentarios' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ComentariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the DepArt_GruposMenu cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property DepArt_GruposMenu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_GruposMenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_GruposMenu' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_GruposMenuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_Menus cannot write DBNull, because Nothing becomes False. Clearing needs
        ''' row(table.DepArt_MenusColumn) = DBNull.Value.
        ''' </summary>
        Public Property DepArt_Menus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_MenusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Menus' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_MenusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of DepArt_FastFood. DBNull raises StrongTypingException
        ''' with the InvalidCastException as inner exception.
        ''' </summary>
        Public Property DepArt_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_FastFood' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_FastFoodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of DepArt_MaxiPantallas on an attached row, outside an edit, raises RowChanging
        ''' and RowChanged with Action Change.
        ''' </summary>
        Public Property DepArt_MaxiPantallas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_MaxiPantallasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_MaxiPantallas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_MaxiPantallasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Tpv_TpvTactil is held as the proposed value until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Tpv_TpvTactil() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Tpv_TpvTactilColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tpv_TpvTactil' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Tpv_TpvTactilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Comunic_Config_Central cell at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_Config_Central() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Config_CentralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Config_Central' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Config_CentralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Comunic_Config_Terminal cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Comunic_Config_Terminal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Config_TerminalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Config_Terminal' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Config_TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Comunic_Config_Plantilla stores a plain Boolean, with Nothing arriving as False.
        ''' Use the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Comunic_Config_Plantilla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Config_PlantillaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Config_Plantilla' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Config_PlantillaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Comunic_Envio_Ventas, with the cast error inside.
        ''' </summary>
        Public Property Comunic_Envio_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Envio_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Envio_Ventas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Envio_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Comunic_Envio_Datos on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change, which reach the typed events.
        ''' </summary>
        Public Property Comunic_Envio_Datos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Envio_DatosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Envio_Datos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Envio_DatosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Comunic_Recepcion is only proposed, and the
        ''' change events wait. CancelEdit discards it.
        ''' </summary>
        Public Property Comunic_Recepcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_RecepcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Recepcion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_RecepcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Comunic_Envio_Prog cell under Option Strict Off. DBNull is the
        ''' failing case and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_Envio_Prog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Envio_ProgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Envio_Prog' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Envio_ProgColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Comunic_Recepcion_Progra cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Comunic_Recepcion_Progra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Recepcion_PrograColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Recepcion_Progra' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Recepcion_PrograColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting ConfigTPV_ParamTerminal cannot store DBNull, because Nothing becomes False.
        ''' Clear it through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property ConfigTPV_ParamTerminal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_ParamTerminalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_ParamTerminal' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_ParamTerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of ConfigTPV_EmpleadoTerm. DBNull raises
        ''' StrongTypingException with the cast error as inner exception.
        ''' </summary>
        Public Property ConfigTPV_EmpleadoTerm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_EmpleadoTermColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_EmpleadoTerm' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_EmpleadoTermColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of ConfigTPV_HoraFeliz on an attached row, outside an edit, fires RowChanging then
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property ConfigTPV_HoraFeliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_HoraFelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_HoraFeliz' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_HoraFelizColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of ConfigTPV_ImpAuxiliares stays proposed until EndEdit.
        ''' CancelEdit restores the old value.
        ''' </summary>
        Public Property ConfigTPV_ImpAuxiliares() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_ImpAuxiliaresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_ImpAuxiliares' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_ImpAuxiliaresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the ConfigTPV_Botonera cell is converted at run time. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property ConfigTPV_Botonera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_BotoneraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_Botonera' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_BotoneraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Stock_Proveedores cell. DBNull surfaces as StrongTypingException, so
        ''' test row.IsNull(table.Stock_ProveedoresColumn) first.
        ''' </summary>
        Public Property Stock_Proveedores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ProveedoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Proveedores' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ProveedoresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_Almacenes stores a plain Boolean, with Nothing arriving as False. Clearing
        ''' needs the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Stock_Almacenes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_AlmacenesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Almacenes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_AlmacenesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Stock_MotivosTraspaso, with the cast error inside.
        ''' </summary>
        Public Property Stock_MotivosTraspaso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_MotivosTraspasoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_MotivosTraspaso' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_MotivosTraspasoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_Familias on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Stock_Familias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_FamiliasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Familias' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_FamiliasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Stock_SubFamilias is only proposed. The events
        ''' wait for EndEdit, and CancelEdit drops it.
        ''' </summary>
        Public Property Stock_SubFamilias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_SubFamiliasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_SubFamilias' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_SubFamiliasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Stock_Articulos cell under Option Strict Off. DBNull fails and is
        ''' rethrown as StrongTypingException.
        ''' </summary>
        Public Property Stock_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Articulos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Stock_TraspasoAlmacen cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Stock_TraspasoAlmacen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_TraspasoAlmacenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_TraspasoAlmacen' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_TraspasoAlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_Regularizacion cannot write DBNull, because Nothing becomes False. Use
        ''' row(table.Stock_RegularizacionColumn) = DBNull.Value to clear it.
        ''' </summary>
        Public Property Stock_Regularizacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_RegularizacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Regularizacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_RegularizacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Stock_Fabricacion. DBNull raises
        ''' StrongTypingException carrying the InvalidCastException.
        ''' </summary>
        Public Property Stock_Fabricacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_FabricacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Fabricacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_FabricacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Stock_ResumenVentas on an attached row, outside an edit, raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Stock_ResumenVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ResumenVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_ResumenVentas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ResumenVentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Stock_TraspasoVentas is held as proposed until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Stock_TraspasoVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_TraspasoVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_TraspasoVentas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_TraspasoVentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Stock_Pedidos cell at run time. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Stock_Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Pedidos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_PedidosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Stock_Albaranes cell. DBNull surfaces as StrongTypingException, so
        ''' test row.IsNull first.
        ''' </summary>
        Public Property Stock_Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Albaranes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_AlbaranesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_Facturas stores a plain Boolean, with Nothing arriving as False. Clear it
        ''' with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Stock_Facturas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_FacturasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Facturas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_FacturasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Stock_PlantillaPedidos, with the cast error inside.
        ''' </summary>
        Public Property Stock_PlantillaPedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_PlantillaPedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_PlantillaPedidos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_PlantillaPedidosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_BorradorTotal on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Stock_BorradorTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_BorradorTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_BorradorTotal' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_BorradorTotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Stock_Regenerador is only proposed. CancelEdit
        ''' discards it.
        ''' </summary>
        Public Property Stock_Regenerador() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_RegeneradorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Regenerador' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_RegeneradorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Utilidades_Configuracion_Basica cell under Option Strict Off.
        ''' DBNull is the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_Configuracion_Basica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Configuracion_BasicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Configuracion_Basica' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Configuracion_BasicaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_Configuracion_Avanzada cell. DBNull fails the cast and
        ''' surfaces as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_Configuracion_Avanzada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Configuracion_AvanzadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Configuracion_Avanzada' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Configuracion_AvanzadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_Conectar_a cannot store DBNull, because Nothing becomes False. Clear
        ''' it through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Utilidades_Conectar_a() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Conectar_aColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Conectar_a' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Conectar_aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_Conexiones_OffLine. DBNull raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        Public Property Utilidades_Conexiones_OffLine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Conexiones_OffLineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Conexiones_OffLine' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Conexiones_OffLineColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_TermDefecto on an attached row, outside an edit, fires RowChanging
        ''' then RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_TermDefecto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_TermDefectoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_TermDefecto' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_TermDefectoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Utilidades_DisImpDriver stays proposed until EndEdit.
        ''' CancelEdit restores the previous value.
        ''' </summary>
        Public Property Utilidades_DisImpDriver() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_DisImpDriverColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_DisImpDriver' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_DisImpDriverColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Utilidades_DisImpMatricial cell is converted at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_DisImpMatricial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_DisImpMatricialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_DisImpMatricial' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_DisImpMatricialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ReabrirTurnos cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ReabrirTurnos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ReabrirTurnosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ReabrirTurnos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ReabrirTurnosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_Passwords stores a plain Boolean, with Nothing arriving as False.
        ''' Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Utilidades_Passwords() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_PasswordsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Passwords' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_PasswordsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Utilidades_Borradores, with the cast error inside.
        ''' </summary>
        Public Property Utilidades_Borradores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_BorradoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Borradores' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_BorradoresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ParamCC on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_ParamCC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ParamCCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ParamCC' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ParamCCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_CintaControl is only proposed, and the
        ''' events wait for EndEdit.
        ''' </summary>
        Public Property Utilidades_CintaControl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_CintaControlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_CintaControl' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_CintaControlColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Utilidades_CopiasSeguridad cell under Option Strict Off. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_CopiasSeguridad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_CopiasSeguridadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_CopiasSeguridad' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_CopiasSeguridadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ActivarLicencia cell. DBNull fails the cast and surfaces
        ''' as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ActivarLicencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ActivarLicenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ActivarLicencia' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ActivarLicenciaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_EnvLocalTaC cannot write DBNull, because Nothing becomes False. Use
        ''' the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Utilidades_EnvLocalTaC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_EnvLocalTaCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_EnvLocalTaC' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_EnvLocalTaCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_EnvLocalCaT. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property Utilidades_EnvLocalCaT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_EnvLocalCaTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_EnvLocalCaT' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_EnvLocalCaTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Factur_Facturacion on an attached row, outside an edit, raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Factur_Facturacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_FacturacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_Facturacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_FacturacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Factur_ConsultaDocumentos is held as proposed until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Factur_ConsultaDocumentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_ConsultaDocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_ConsultaDocumentos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_ConsultaDocumentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Factur_Listados cell at run time. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Factur_Listados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_ListadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_Listados' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_ListadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfBalanzas cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfBalanzas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfBalanzasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfBalanzas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfBalanzasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfGrabadoras stores a plain Boolean, with Nothing arriving as
        ''' False. Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Utilidades_ConfGrabadoras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfGrabadorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfGrabadoras' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfGrabadorasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Utilidades_ConfPulseras, with the cast error inside.
        ''' </summary>
        Public Property Utilidades_ConfPulseras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfPulserasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfPulseras' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfPulserasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfHuella on an attached row outside BeginEdit raises RowChanging
        ''' and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Utilidades_ConfHuella() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfHuellaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfHuella' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfHuellaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_GrabacionTarjetas is only proposed.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Utilidades_GrabacionTarjetas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_GrabacionTarjetasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_GrabacionTarjetas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_GrabacionTarjetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Utilidades_Fidelizacion_Puntos cell under Option Strict Off.
        ''' DBNull is the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_Fidelizacion_Puntos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Fidelizacion_PuntosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Fidelizacion_Puntos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Fidelizacion_PuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_Config_Importacion cell. DBNull fails the cast and
        ''' surfaces as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_Config_Importacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_ImportacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_Importacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_ImportacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_Desactualizar_Ventas cannot store DBNull, because Nothing becomes False.
        ''' Clear it through the row indexer.
        ''' </summary>
        Public Property Stock_Desactualizar_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_Desactualizar_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Desactualizar_Ventas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_Desactualizar_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Stock_Tipos_Albaran. DBNull raises
        ''' StrongTypingException with the InvalidCastException inside.
        ''' </summary>
        Public Property Stock_Tipos_Albaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_Tipos_AlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Tipos_Albaran' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_Tipos_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Stock_Entrada_Inicial on an attached row, outside an edit, fires RowChanging
        ''' then RowChanged with Action Change.
        ''' </summary>
        Public Property Stock_Entrada_Inicial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_Entrada_InicialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Entrada_Inicial' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_Entrada_InicialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Stock_Comprobacion stays proposed until EndEdit. CancelEdit
        ''' restores the old value.
        ''' </summary>
        Public Property Stock_Comprobacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ComprobacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Comprobacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ComprobacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Stock_Inventario cell is converted at run time. DBNull fails
        ''' and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Stock_Inventario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_InventarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Inventario' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_InventarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Stock_Entrada cell. DBNull surfaces as StrongTypingException, so
        ''' test row.IsNull(table.Stock_EntradaColumn) first.
        ''' </summary>
        Public Property Stock_Entrada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_EntradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Entrada' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_EntradaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_Modif_Precios_Fichero stores a plain Boolean, with Nothing arriving as
        ''' False. Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Stock_Modif_Precios_Fichero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_Modif_Precios_FicheroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Modif_Precios_Fichero' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_Modif_Precios_FicheroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Ficheros_TipoEmpleado, with the cast error inside.
        ''' </summary>
        Public Property Ficheros_TipoEmpleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_TipoEmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_TipoEmpleado' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_TipoEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_CP_Entrada_Salida on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_CP_Entrada_Salida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_CP_Entrada_SalidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_CP_Entrada_Salida' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_CP_Entrada_SalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_CP_Listados is only proposed, and the
        ''' events wait for EndEdit.
        ''' </summary>
        Public Property Utilidades_CP_Listados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_CP_ListadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_CP_Listados' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_CP_ListadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Utilidades_Config_Galvonia cell under Option Strict Off. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_Config_Galvonia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_GalvoniaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_Galvonia' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_GalvoniaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ImporExpor_Datos cell. DBNull fails the cast and surfaces
        ''' as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ImporExpor_Datos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ImporExpor_DatosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ImporExpor_Datos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ImporExpor_DatosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_Modif_Masiva_Plus cannot write DBNull, because Nothing becomes False. Use
        ''' the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property DepArt_Modif_Masiva_Plus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_Modif_Masiva_PlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Modif_Masiva_Plus' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_Modif_Masiva_PlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of DepArt_Modif_Masiva_PerfilesPlus. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property DepArt_Modif_Masiva_PerfilesPlus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_Modif_Masiva_PerfilesPlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Modif_Masiva_PerfilesPlus' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_Modif_Masiva_PerfilesPlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Ficheros_Calles_SDO on an attached row, outside an edit, raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Ficheros_Calles_SDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_Calles_SDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Calles_SDO' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_Calles_SDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Ficheros_Repartidores_SDO is held as proposed until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Ficheros_Repartidores_SDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_Repartidores_SDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Repartidores_SDO' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_Repartidores_SDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Ficheros_Zonas_SDO cell at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ficheros_Zonas_SDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_Zonas_SDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Zonas_SDO' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_Zonas_SDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_Clientes_SDO cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Ficheros_Clientes_SDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_Clientes_SDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Clientes_SDO' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_Clientes_SDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Ficheros_Config_SDO stores a plain Boolean, with Nothing arriving as False.
        ''' Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Ficheros_Config_SDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_Config_SDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Config_SDO' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_Config_SDOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Comunic_Envio_Instan, with the cast error inside.
        ''' </summary>
        Public Property Comunic_Envio_Instan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Envio_InstanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Envio_Instan' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Envio_InstanColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Comunic_Recepcion_Instan on an attached row outside BeginEdit raises RowChanging
        ''' and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Comunic_Recepcion_Instan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Recepcion_InstanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Recepcion_Instan' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Recepcion_InstanColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Comunic_Conectar_a is only proposed. CancelEdit
        ''' discards it.
        ''' </summary>
        Public Property Comunic_Conectar_a() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Conectar_aColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Conectar_a' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Conectar_aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Comunic_Raport_Envio cell under Option Strict Off. DBNull is the
        ''' failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_Raport_Envio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Raport_EnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Raport_Envio' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Raport_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Comunic_Raport_Recepcion cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Comunic_Raport_Recepcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Raport_RecepcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Raport_Recepcion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Raport_RecepcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_PrePedidos cannot store DBNull, because Nothing becomes False. Clear it
        ''' through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Stock_PrePedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_PrePedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_PrePedidos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_PrePedidosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Stock_VisorRapports. DBNull raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        Public Property Stock_VisorRapports() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_VisorRapportsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_VisorRapports' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_VisorRapportsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_Config_PDA on an attached row, outside an edit, fires RowChanging
        ''' then RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_Config_PDA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_PDAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_PDA' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_PDAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Utilidades_Config_PGC stays proposed until EndEdit. CancelEdit
        ''' restores the previous value.
        ''' </summary>
        Public Property Utilidades_Config_PGC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_PGCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_PGC' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_PGCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Utilidades_Traspaso_PGC cell is converted at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_Traspaso_PGC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Traspaso_PGCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Traspaso_PGC' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Traspaso_PGCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_FusionCortesRed cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_FusionCortesRed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_FusionCortesRedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_FusionCortesRed' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_FusionCortesRedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfigLabware stores a plain Boolean, with Nothing arriving as False.
        ''' Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Utilidades_ConfigLabware() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigLabwareColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigLabware' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigLabwareColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Stock_PedidosCentral, with the cast error inside.
        ''' </summary>
        Public Property Stock_PedidosCentral() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_PedidosCentralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_PedidosCentral' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_PedidosCentralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConectarBdpClassic on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_ConectarBdpClassic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConectarBdpClassicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConectarBdpClassic' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConectarBdpClassicColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_ActualizarDatosDelCalT is only
        ''' proposed, and the events wait for EndEdit.
        ''' </summary>
        Public Property Utilidades_ActualizarDatosDelCalT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ActualizarDatosDelCalTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ActualizarDatosDelCalT' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ActualizarDatosDelCalTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the DepArt_PerfilPlusGrafico cell under Option Strict Off. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property DepArt_PerfilPlusGrafico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_PerfilPlusGraficoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_PerfilPlusGrafico' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_PerfilPlusGraficoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_Series cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Ficheros_Series() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_SeriesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Series' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_SeriesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Factur_SelecAlba cannot write DBNull, because Nothing becomes False. Use the row
        ''' indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Factur_SelecAlba() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_SelecAlbaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_SelecAlba' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_SelecAlbaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_ConfigPossControl. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property Utilidades_ConfigPossControl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigPossControlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigPossControl' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigPossControlColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Gestion_AgenciasTransporte on an attached row, outside an edit, raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Gestion_AgenciasTransporte() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_AgenciasTransporteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_AgenciasTransporte' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_AgenciasTransporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Gestion_Zonas is held as proposed until EndEdit. CancelEdit
        ''' discards it.
        ''' </summary>
        Public Property Gestion_Zonas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_ZonasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Zonas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_ZonasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Gestion_Representantes cell at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Gestion_Representantes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_RepresentantesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Representantes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_RepresentantesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Gestion_TiposRemesas cell. DBNull surfaces as StrongTypingException,
        ''' so test row.IsNull first.
        ''' </summary>
        Public Property Gestion_TiposRemesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_TiposRemesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_TiposRemesas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_TiposRemesasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Gestion_TiposClientes stores a plain Boolean, with Nothing arriving as False.
        ''' Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Gestion_TiposClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_TiposClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_TiposClientes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_TiposClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Gestion_MediosCobros, with the cast error inside.
        ''' </summary>
        Public Property Gestion_MediosCobros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_MediosCobrosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_MediosCobros' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_MediosCobrosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Gestion_Tarifas on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Gestion_Tarifas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_TarifasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Tarifas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_TarifasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Gestion_TiposArticulos is only proposed.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Gestion_TiposArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_TiposArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_TiposArticulos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_TiposArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Gestion_Marcas cell under Option Strict Off. DBNull is the failing
        ''' case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Gestion_Marcas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_MarcasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Marcas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_MarcasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Gestion_Clientes cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Gestion_Clientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_ClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Clientes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_ClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Gestion_Albaranes cannot store DBNull, because Nothing becomes False. Clear it
        ''' through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Gestion_Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Albaranes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_AlbaranesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Gestion_Pedidos. DBNull raises StrongTypingException
        ''' with the InvalidCastException inside.
        ''' </summary>
        Public Property Gestion_Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Pedidos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_PedidosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Gestion_Facturas on an attached row, outside an edit, fires RowChanging then
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Gestion_Facturas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_FacturasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Facturas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_FacturasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Gestion_Presupuestos stays proposed until EndEdit. CancelEdit
        ''' restores the old value.
        ''' </summary>
        Public Property Gestion_Presupuestos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_PresupuestosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Presupuestos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_PresupuestosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Gestion_PedidosProgramados cell is converted at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Gestion_PedidosProgramados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_PedidosProgramadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_PedidosProgramados' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_PedidosProgramadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Gestion_FacturacionFechas cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Gestion_FacturacionFechas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_FacturacionFechasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_FacturacionFechas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_FacturacionFechasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Gestion_FacturacionSeleccion stores a plain Boolean, with Nothing arriving as
        ''' False. Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Gestion_FacturacionSeleccion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_FacturacionSeleccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_FacturacionSeleccion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_FacturacionSeleccionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Gestion_Remesas, with the cast error inside.
        ''' </summary>
        Public Property Gestion_Remesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_RemesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Remesas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_RemesasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Gestion_Cobros on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Gestion_Cobros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_CobrosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Cobros' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_CobrosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Gestion_CtaCorriente is only proposed, and the
        ''' events wait for EndEdit.
        ''' </summary>
        Public Property Gestion_CtaCorriente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_CtaCorrienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_CtaCorriente' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_CtaCorrienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Stock_Trazabilidad cell under Option Strict Off. DBNull fails and
        ''' is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Stock_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Trazabilidad' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_NumeracionClientes cell. DBNull fails the cast and
        ''' surfaces as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_NumeracionClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_NumeracionClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_NumeracionClientes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_NumeracionClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Gestion_Listados cannot write DBNull, because Nothing becomes False. Use the row
        ''' indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Gestion_Listados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_ListadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_Listados' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_ListadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_Multiempresa. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property Utilidades_Multiempresa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_MultiempresaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Multiempresa' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_MultiempresaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Gestion_EnviosPDF on an attached row, outside an edit, raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property Gestion_EnviosPDF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_EnviosPDFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_EnviosPDF' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_EnviosPDFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Stock_Etiquetas is held as proposed until EndEdit. CancelEdit
        ''' discards it.
        ''' </summary>
        Public Property Stock_Etiquetas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_EtiquetasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Etiquetas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_EtiquetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Comunic_ReenvioDatosGestion cell at run
        ''' time. DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_ReenvioDatosGestion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_ReenvioDatosGestionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_ReenvioDatosGestion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_ReenvioDatosGestionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the DepArt_ModifTarifas cell. DBNull surfaces as StrongTypingException,
        ''' so test row.IsNull first.
        ''' </summary>
        Public Property DepArt_ModifTarifas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModifTarifasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModifTarifas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModifTarifasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_PasarelaPago stores a plain Boolean, with Nothing arriving as False.
        ''' Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Utilidades_PasarelaPago() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_PasarelaPagoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_PasarelaPago' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_PasarelaPagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Utilidades_ConfigSMS, with the cast error inside.
        ''' </summary>
        Public Property Utilidades_ConfigSMS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigSMSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigSMS' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigSMSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_Segunda_Pantalla on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Utilidades_Segunda_Pantalla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Segunda_PantallaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Segunda_Pantalla' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Segunda_PantallaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_ListadosEspeciales is only proposed.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Utilidades_ListadosEspeciales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ListadosEspecialesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ListadosEspeciales' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ListadosEspecialesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Comunic_PlantillaRecepcion cell under Option Strict Off. DBNull is
        ''' the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_PlantillaRecepcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_PlantillaRecepcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_PlantillaRecepcion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_PlantillaRecepcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_RelacionesPublicas cell. DBNull fails the cast and surfaces
        ''' as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Ficheros_RelacionesPublicas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_RelacionesPublicasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_RelacionesPublicas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_RelacionesPublicasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ListadosExternos cannot store DBNull, because Nothing becomes False.
        ''' Clear it through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Utilidades_ListadosExternos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ListadosExternosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ListadosExternos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ListadosExternosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of DepArt_ModMasivaOfertas. DBNull raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        Public Property DepArt_ModMasivaOfertas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModMasivaOfertasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModMasivaOfertas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModMasivaOfertasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Gestion_ModMasivaClientes on an attached row, outside an edit, fires
        ''' RowChanging then RowChanged with Action Change.
        ''' </summary>
        Public Property Gestion_ModMasivaClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_ModMasivaClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_ModMasivaClientes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_ModMasivaClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Utilidades_CopiasProgramadas stays proposed until EndEdit.
        ''' CancelEdit restores the previous value.
        ''' </summary>
        Public Property Utilidades_CopiasProgramadas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_CopiasProgramadasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_CopiasProgramadas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_CopiasProgramadasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Ficheros_ConfigGuardarropa cell is converted at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ficheros_ConfigGuardarropa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_ConfigGuardarropaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_ConfigGuardarropa' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_ConfigGuardarropaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigPuestaACero cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigPuestaACero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigPuestaACeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigPuestaACero' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigPuestaACeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Ficheros_DefinicionPlanning stores a plain Boolean, with Nothing arriving as
        ''' False. Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Ficheros_DefinicionPlanning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_DefinicionPlanningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_DefinicionPlanning' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_DefinicionPlanningColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' DepArt_Bonos, with the cast error inside.
        ''' </summary>
        Public Property DepArt_Bonos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_BonosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Bonos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_BonosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_Tratamientos on an attached row outside BeginEdit raises RowChanging and
        ''' RowChanged with Action Change.
        ''' </summary>
        Public Property DepArt_Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Tratamientos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_TratamientosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Ficheros_FichaSalud is only proposed, and the
        ''' events wait for EndEdit.
        ''' </summary>
        Public Property Ficheros_FichaSalud() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_FichaSaludColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_FichaSalud' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_FichaSaludColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Ficheros_Historial cell under Option Strict Off. DBNull fails and
        ''' is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ficheros_Historial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_HistorialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Historial' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_HistorialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_Acceso_Clientes cell. DBNull fails the cast and surfaces
        ''' as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_Acceso_Clientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Acceso_ClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Acceso_Clientes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Acceso_ClientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stocks_Num_Series cannot write DBNull, because Nothing becomes False. Use the
        ''' row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Stocks_Num_Series() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stocks_Num_SeriesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stocks_Num_Series' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stocks_Num_SeriesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Stocks_Fabricacion_NSeries. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property Stocks_Fabricacion_NSeries() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stocks_Fabricacion_NSeriesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stocks_Fabricacion_NSeries' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stocks_Fabricacion_NSeriesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_TeclasTPV on an attached row, outside an edit, raises RowChanging
        ''' and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_TeclasTPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_TeclasTPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_TeclasTPV' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_TeclasTPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of DepArt_Temporadas is held as proposed until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property DepArt_Temporadas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_TemporadasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Temporadas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_TemporadasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the DepArt_DefinicionPlantillas cell at run
        ''' time. DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property DepArt_DefinicionPlantillas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_DefinicionPlantillasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_DefinicionPlantillas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_DefinicionPlantillasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the DepArt_ActivarRebajas cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property DepArt_ActivarRebajas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ActivarRebajasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ActivarRebajas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ActivarRebajasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Factur_ConfigRemesas stores a plain Boolean, with Nothing arriving as False.
        ''' Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Factur_ConfigRemesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_ConfigRemesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_ConfigRemesas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_ConfigRemesasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Factur_Remesas, with the cast error inside.
        ''' </summary>
        Public Property Factur_Remesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_RemesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_Remesas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_RemesasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfigLectorTarjetas on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Utilidades_ConfigLectorTarjetas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigLectorTarjetasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigLectorTarjetas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigLectorTarjetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_ConfigRecargaMovil is only proposed.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Utilidades_ConfigRecargaMovil() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigRecargaMovilColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigRecargaMovil' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigRecargaMovilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Comunic_ConsultaStockOnLine cell under Option Strict Off. DBNull
        ''' is the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_ConsultaStockOnLine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_ConsultaStockOnLineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_ConsultaStockOnLine' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_ConsultaStockOnLineColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_Modistas cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Ficheros_Modistas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_ModistasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Modistas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_ModistasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_ConsultaStockOnLine cannot store DBNull, because Nothing becomes False.
        ''' Clear it through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Stock_ConsultaStockOnLine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ConsultaStockOnLineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_ConsultaStockOnLine' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ConsultaStockOnLineColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Stock_VisualizHistComprobacion. DBNull raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        Public Property Stock_VisualizHistComprobacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_VisualizHistComprobacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_VisualizHistComprobacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_VisualizHistComprobacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Stock_ModifMasivaStockMinMax on an attached row, outside an edit, fires
        ''' RowChanging then RowChanged with Action Change.
        ''' </summary>
        Public Property Stock_ModifMasivaStockMinMax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ModifMasivaStockMinMaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_ModifMasivaStockMinMax' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ModifMasivaStockMinMaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Utilidades_ConfigCajonAut stays proposed until EndEdit.
        ''' CancelEdit restores the old value.
        ''' </summary>
        Public Property Utilidades_ConfigCajonAut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigCajonAutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigCajonAut' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigCajonAutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Utilidades_DevuloIVA cell is converted at run time. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_DevuloIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_DevuloIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_DevuloIVA' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_DevuloIVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_PerfilListados cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_PerfilListados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_PerfilListadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_PerfilListados' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_PerfilListadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting ConfigTPV_GruposTerminales stores a plain Boolean, with Nothing arriving as
        ''' False. Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property ConfigTPV_GruposTerminales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_GruposTerminalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_GruposTerminales' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_GruposTerminalesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Utilidades_ConfigAndroid, with the cast error inside.
        ''' </summary>
        Public Property Utilidades_ConfigAndroid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigAndroidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigAndroid' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigAndroidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfigCartaElectronica on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_ConfigCartaElectronica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigCartaElectronicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigCartaElectronica' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigCartaElectronicaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of DepArt_ArticulosCartaElectronica is only
        ''' proposed, and the events wait for EndEdit.
        ''' </summary>
        Public Property DepArt_ArticulosCartaElectronica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ArticulosCartaElectronicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ArticulosCartaElectronica' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ArticulosCartaElectronicaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Stock_CopiarStockMinMax cell under Option Strict Off. DBNull fails
        ''' and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Stock_CopiarStockMinMax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_CopiarStockMinMaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_CopiarStockMinMax' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_CopiarStockMinMaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Stock_PlantillaPedCentral cell. DBNull fails the cast and surfaces
        ''' as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Stock_PlantillaPedCentral() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_PlantillaPedCentralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_PlantillaPedCentral' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_PlantillaPedCentralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_ComentAbonosAnulaciones cannot write DBNull, because Nothing becomes
        ''' False. Use the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property DepArt_ComentAbonosAnulaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ComentAbonosAnulacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ComentAbonosAnulaciones' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ComentAbonosAnulacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of DepArt_ConfigPreciosProg. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property DepArt_ConfigPreciosProg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ConfigPreciosProgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ConfigPreciosProg' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ConfigPreciosProgColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_Config_Jalterix on an attached row, outside an edit, raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_Config_Jalterix() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_JalterixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_Jalterix' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_JalterixColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Utilidades_Config_SegurWifi is held as proposed until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Utilidades_Config_SegurWifi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_SegurWifiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_SegurWifi' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_SegurWifiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Utilidades_Config_BalAutoventa cell at
        ''' run time. DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_Config_BalAutoventa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_BalAutoventaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_BalAutoventa' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_BalAutoventaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigBalEmpaquetado cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigBalEmpaquetado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigBalEmpaquetadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigBalEmpaquetado' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigBalEmpaquetadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Tpv_Empaquetado stores a plain Boolean, with Nothing arriving as False. Clear it
        ''' with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Tpv_Empaquetado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Tpv_EmpaquetadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tpv_Empaquetado' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Tpv_EmpaquetadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Tpv_Autoventa, with the cast error inside.
        ''' </summary>
        Public Property Tpv_Autoventa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Tpv_AutoventaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tpv_Autoventa' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Tpv_AutoventaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting General_AccesoSoloEmpaquetado on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property General_AccesoSoloEmpaquetado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.General_AccesoSoloEmpaquetadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'General_AccesoSoloEmpaquetado' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.General_AccesoSoloEmpaquetadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of General_AccesoSoloAutoventa is only proposed.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property General_AccesoSoloAutoventa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.General_AccesoSoloAutoventaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'General_AccesoSoloAutoventa' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.General_AccesoSoloAutoventaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Utilidades_ConfigMensajeria cell under Option Strict Off. DBNull
        ''' is the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_ConfigMensajeria() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigMensajeriaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigMensajeria' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigMensajeriaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the DepArt_Sugerencias cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property DepArt_Sugerencias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_SugerenciasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Sugerencias' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_SugerenciasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_ArticulosIdiomas cannot store DBNull, because Nothing becomes False.
        ''' Clear it through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property DepArt_ArticulosIdiomas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ArticulosIdiomasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ArticulosIdiomas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ArticulosIdiomasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Ficheros_Idiomas. DBNull raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        Public Property Ficheros_Idiomas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_IdiomasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_Idiomas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_IdiomasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of ConfigTPV_FacturacionPorDepar on an attached row, outside an edit, fires
        ''' RowChanging then RowChanged with Action Change.
        ''' </summary>
        Public Property ConfigTPV_FacturacionPorDepar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_FacturacionPorDeparColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_FacturacionPorDepar' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_FacturacionPorDeparColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Factur_ReimpresionFra stays proposed until EndEdit. CancelEdit
        ''' restores the previous value.
        ''' </summary>
        Public Property Factur_ReimpresionFra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Factur_ReimpresionFraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factur_ReimpresionFra' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Factur_ReimpresionFraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Utilidades_LineReport cell is converted at run time. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_LineReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_LineReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_LineReport' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_LineReportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ResolucionPantalla cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ResolucionPantalla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ResolucionPantallaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ResolucionPantalla' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ResolucionPantallaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_AvisosCocina stores a plain Boolean, with Nothing arriving as False.
        ''' Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property DepArt_AvisosCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_AvisosCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_AvisosCocina' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_AvisosCocinaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' DepArt_Packs, with the cast error inside.
        ''' </summary>
        Public Property DepArt_Packs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_PacksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Packs' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_PacksColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_Config_Vending on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_Config_Vending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_VendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_Vending' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_VendingColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_Est_castaElectronica is only proposed,
        ''' and the events wait for EndEdit.
        ''' </summary>
        Public Property Utilidades_Est_castaElectronica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Est_castaElectronicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Est_castaElectronica' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Est_castaElectronicaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the DepArt_ModManualOfertas cell under Option Strict Off. DBNull fails
        ''' and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property DepArt_ModManualOfertas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModManualOfertasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModManualOfertas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModManualOfertasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the DepArt_PerfilSuplementos cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property DepArt_PerfilSuplementos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_PerfilSuplementosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_PerfilSuplementos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_PerfilSuplementosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_EntradaRapidaPlus cannot write DBNull, because Nothing becomes False. Use
        ''' the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property DepArt_EntradaRapidaPlus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_EntradaRapidaPlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_EntradaRapidaPlus' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_EntradaRapidaPlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of DepArt_ModifPreciosPlus. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property DepArt_ModifPreciosPlus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModifPreciosPlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModifPreciosPlus' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModifPreciosPlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of DepArt_EntradaRapidaCodAlt on an attached row, outside an edit, raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property DepArt_EntradaRapidaCodAlt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_EntradaRapidaCodAltColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_EntradaRapidaCodAlt' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_EntradaRapidaCodAltColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of DepArt_Alergias is held as proposed until EndEdit. CancelEdit
        ''' discards it.
        ''' </summary>
        Public Property DepArt_Alergias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_AlergiasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Alergias' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_AlergiasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the Utilidades_ConfigSuTurno cell at run
        ''' time. DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_ConfigSuTurno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigSuTurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigSuTurno' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigSuTurnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigContadorInformes cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigContadorInformes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigContadorInformesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigContadorInformes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigContadorInformesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_ActPreciosAlbaranes stores a plain Boolean, with Nothing arriving as
        ''' False. Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Stock_ActPreciosAlbaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_ActPreciosAlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_ActPreciosAlbaranes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_ActPreciosAlbaranesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Utilidades_EnvioSMSAniversarios, with the cast error inside.
        ''' </summary>
        Public Property Utilidades_EnvioSMSAniversarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_EnvioSMSAniversariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_EnvioSMSAniversarios' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_EnvioSMSAniversariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfigJalsavelnda on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Utilidades_ConfigJalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigJalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigJalsavelnda' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigJalsavelndaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_ArrancarPararJalsavelnda is only
        ''' proposed. CancelEdit discards it.
        ''' </summary>
        Public Property Utilidades_ArrancarPararJalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ArrancarPararJalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ArrancarPararJalsavelnda' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ArrancarPararJalsavelndaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Ficheros_ConfigEncargos cell under Option Strict Off. DBNull is
        ''' the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Ficheros_ConfigEncargos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_ConfigEncargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_ConfigEncargos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_ConfigEncargosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigNoMasTickets cell. DBNull fails the cast and
        ''' surfaces as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigNoMasTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigNoMasTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigNoMasTickets' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigNoMasTicketsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting DepArt_Almacenes_Virtuales cannot store DBNull, because Nothing becomes False.
        ''' Clear it through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property DepArt_Almacenes_Virtuales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_Almacenes_VirtualesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Almacenes_Virtuales' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_Almacenes_VirtualesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of ConfigTPV_TeclasMacro. DBNull raises
        ''' StrongTypingException with the InvalidCastException inside.
        ''' </summary>
        Public Property ConfigTPV_TeclasMacro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_TeclasMacroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_TeclasMacro' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_TeclasMacroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_Config_WinHandy on an attached row, outside an edit, fires
        ''' RowChanging then RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_Config_WinHandy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_Config_WinHandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Config_WinHandy' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_Config_WinHandyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of Utilidades_WebLink stays proposed until EndEdit. CancelEdit
        ''' restores the old value.
        ''' </summary>
        Public Property Utilidades_WebLink() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_WebLinkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_WebLink' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_WebLinkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the General_Bloquear_Minimizar cell is converted at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property General_Bloquear_Minimizar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.General_Bloquear_MinimizarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'General_Bloquear_Minimizar' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.General_Bloquear_MinimizarColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigLapsopay cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigLapsopay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigLapsopayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigLapsopay' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigLapsopayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting ConfigTPV_ColoresTPV stores a plain Boolean, with Nothing arriving as False.
        ''' Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property ConfigTPV_ColoresTPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_ColoresTPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_ColoresTPV' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_ColoresTPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' DepArt_Perfil_FastFoods, with the cast error inside.
        ''' </summary>
        Public Property DepArt_Perfil_FastFoods() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_Perfil_FastFoodsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_Perfil_FastFoods' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_Perfil_FastFoodsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting ConfigTPV_EnvioInformesPorEmail on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property ConfigTPV_EnvioInformesPorEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_EnvioInformesPorEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_EnvioInformesPorEmail' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_EnvioInformesPorEmailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Stock_InactivadorArticulos is only proposed, and
        ''' the events wait for EndEdit.
        ''' </summary>
        Public Property Stock_InactivadorArticulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_InactivadorArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_InactivadorArticulos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_InactivadorArticulosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Comunic_Visualizador cell under Option Strict Off. DBNull fails
        ''' and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Comunic_Visualizador() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_VisualizadorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Visualizador' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_VisualizadorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Ficheros_PerfilReservas cell. DBNull fails the cast and surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Ficheros_PerfilReservas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_PerfilReservasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_PerfilReservas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_PerfilReservasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Ficheros_CalendarioReservas cannot write DBNull, because Nothing becomes False.
        ''' Use the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Ficheros_CalendarioReservas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Ficheros_CalendarioReservasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficheros_CalendarioReservas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Ficheros_CalendarioReservasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_DatosEmpresa_CP. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property Utilidades_DatosEmpresa_CP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_DatosEmpresa_CPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_DatosEmpresa_CP' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_DatosEmpresa_CPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_MotivosModificacion_CP on an attached row, outside an edit, raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_MotivosModificacion_CP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_MotivosModificacion_CPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_MotivosModificacion_CP' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_MotivosModificacion_CPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Conectividad_Sincronizacion is held as proposed until EndEdit.
        ''' CancelEdit discards it.
        ''' </summary>
        Public Property Conectividad_Sincronizacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Conectividad_SincronizacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conectividad_Sincronizacion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Conectividad_SincronizacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the CType converts the DepArt_ModifGraficos cell at run time.
        ''' DBNull fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property DepArt_ModifGraficos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModifGraficosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModifGraficos' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModifGraficosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigRecever cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigRecever() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigReceverColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigRecever' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigReceverColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Comunic_Config_Capturador stores a plain Boolean, with Nothing arriving as
        ''' False. Clear it with the row indexer and DBNull.Value.
        ''' </summary>
        Public Property Comunic_Config_Capturador() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Comunic_Config_CapturadorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunic_Config_Capturador' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Comunic_Config_CapturadorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' DepArt_ModifOfertasTda, with the cast error inside.
        ''' </summary>
        Public Property DepArt_ModifOfertasTda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModifOfertasTdaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModifOfertasTda' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModifOfertasTdaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_ConfigSubscripcion on an attached row outside BeginEdit raises
        ''' RowChanging and RowChanged with Action Change, reaching the typed events.
        ''' </summary>
        Public Property Utilidades_ConfigSubscripcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigSubscripcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigSubscripcion' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigSubscripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of Utilidades_ConfiguracionTicketBAI is only
        ''' proposed. CancelEdit discards it.
        ''' </summary>
        Public Property Utilidades_ConfiguracionTicketBAI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfiguracionTicketBAIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfiguracionTicketBAI' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfiguracionTicketBAIColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Utilidades_DocumnetosTicketBAI cell under Option Strict Off.
        ''' DBNull is the failing case, rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_DocumnetosTicketBAI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_DocumnetosTicketBAIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_DocumnetosTicketBAI' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_DocumnetosTicketBAIColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_VisorTicketBAI cell. DBNull fails the cast and surfaces
        ''' as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_VisorTicketBAI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_VisorTicketBAIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_VisorTicketBAI' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_VisorTicketBAIColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting ConfigTPV_SeriesTpv cannot store DBNull, because Nothing becomes False. Clear it
        ''' through the row indexer with DBNull.Value.
        ''' </summary>
        Public Property ConfigTPV_SeriesTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTPV_SeriesTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTPV_SeriesTpv' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTPV_SeriesTpvColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_ConfigSyleNex. DBNull raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        Public Property Utilidades_ConfigSyleNex() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigSyleNexColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigSyleNex' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigSyleNexColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_VisorBorradosBD on an attached row, outside an edit, fires
        ''' RowChanging then RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_VisorBorradosBD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_VisorBorradosBDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_VisorBorradosBD' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_VisorBorradosBDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' During BeginEdit a set of ConfigTpv_BloqueoAperturaCaja stays proposed until EndEdit.
        ''' CancelEdit restores the previous value.
        ''' </summary>
        Public Property ConfigTpv_BloqueoAperturaCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.ConfigTpv_BloqueoAperturaCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfigTpv_BloqueoAperturaCaja' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.ConfigTpv_BloqueoAperturaCajaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off the Utilidades_Gstock cell is converted at run time. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Utilidades_Gstock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_GstockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_Gstock' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_GstockColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_CoverManager cell. DBNull surfaces as
        ''' StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_CoverManager() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_CoverManagerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_CoverManager' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_CoverManagerColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_FacturasSustitutivas stores a plain Boolean, with Nothing arriving as
        ''' False. Clearing needs the row indexer with DBNull.Value.
        ''' </summary>
        Public Property Utilidades_FacturasSustitutivas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_FacturasSustitutivasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_FacturasSustitutivas' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_FacturasSustitutivasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored True or False. DBNull raises StrongTypingException naming
        ''' Utilidades_ConfigWebHooks, with the cast error inside.
        ''' </summary>
        Public Property Utilidades_ConfigWebHooks() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigWebHooksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigWebHooks' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigWebHooksColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Stock_PagoFacturasCompra on an attached row outside BeginEdit raises RowChanging
        ''' and RowChanged with Action Change.
        ''' </summary>
        Public Property Stock_PagoFacturasCompra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Stock_PagoFacturasCompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_PagoFacturasCompra' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Stock_PagoFacturasCompraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a set of DepArt_ModifPrecioUNArticulo is only proposed,
        ''' and the events wait for EndEdit.
        ''' </summary>
        Public Property DepArt_ModifPrecioUNArticulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.DepArt_ModifPrecioUNArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepArt_ModifPrecioUNArticulo' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.DepArt_ModifPrecioUNArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Run-time CType of the Gestion_PlantillasRecurrentes cell under Option Strict Off. DBNull
        ''' fails and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Gestion_PlantillasRecurrentes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Gestion_PlantillasRecurrentesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gestion_PlantillasRecurrentes' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Gestion_PlantillasRecurrentesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the Utilidades_ConfigAutoFactura cell. DBNull fails the cast and
        ''' surfaces as StrongTypingException, so test row.IsNull first.
        ''' </summary>
        Public Property Utilidades_ConfigAutoFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigAutoFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigAutoFactura' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigAutoFacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Utilidades_PublicarAutoFactura cannot write DBNull, because Nothing becomes
        ''' False. Use the row indexer with DBNull.Value to clear it.
        ''' </summary>
        Public Property Utilidades_PublicarAutoFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_PublicarAutoFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_PublicarAutoFactura' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_PublicarAutoFacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored True or False of Utilidades_ProcesarAutoFactura. DBNull raises
        ''' StrongTypingException carrying the cast error.
        ''' </summary>
        Public Property Utilidades_ProcesarAutoFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ProcesarAutoFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ProcesarAutoFactura' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ProcesarAutoFacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A set of Utilidades_VisorErroresAutoFactura on an attached row, outside an edit, raises
        ''' RowChanging and RowChanged with Action Change.
        ''' </summary>
        Public Property Utilidades_VisorErroresAutoFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_VisorErroresAutoFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_VisorErroresAutoFactura' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_VisorErroresAutoFacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside BeginEdit a set of Utilidades_ConfigAdhoc is held as proposed until EndEdit.
        ''' CancelEdit discards it, and reads in the meantime return the proposed value.
        ''' </summary>
        Public Property Utilidades_ConfigAdhoc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePassWords.Utilidades_ConfigAdhocColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilidades_ConfigAdhoc' in table 'PassWords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassWords.Utilidades_ConfigAdhocColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the PassWords row events. Row and action are fixed at construction and
    ''' exposed read-only, so every handler of one event sees the same pair.
    ''' </summary>
    Public Class PassWordsRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row the event concerns, already typed. For deletion events it is the row in or
        ''' entering the Deleted state.
        ''' </summary>
        Private eventRow As PassWordsRow

        ''' <summary>
        ''' The DataRowAction the table reported, such as Add, Change, Delete or Commit, copied as
        ''' is from the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values with no check, so a Nothing row is kept as given.
        ''' </summary>
        Public Sub New(ByVal row As PassWordsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the stored typed row. Handlers reading its typed properties during a Deleted
        ''' event would hit the deleted-row restriction.
        ''' </summary>
        Public ReadOnly Property Row() As PassWordsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the stored action, letting one handler tell, for example, an Add from a Change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PasswordsDiscoDataTable

        ''' <summary>
        ''' Sets TableName before InitClass, so the table is already named PasswordsDisco when the
        ''' set later calls Tables.Add in its own InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PasswordsDisco"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a table that takes over another table's settings. It copies CaseSensitive, Locale
        ''' and Namespace only when they differ from the source's DataSet, so inherited values stay
        ''' inherited. Prefix and MinimumCapacity are always copied. table.DataSet is dereferenced,
        ''' so the source must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table on one locale
            ' inside a set on another has its locale copied, while matching names are left to
            ' inheritance.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no inherited value to compare against, so they are
            ' copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Cached Usuario column. FindByUsuario searches on it, and PasswordsDiscoRow.Usuario reads
        ''' it as Decimal.
        ''' </summary>
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        ''' <summary>
        ''' Cached PassWord column. PasswordsDiscoRow.PassWord reads and writes it as String.
        ''' </summary>
        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property

        ''' <summary>
        ''' Cached Permisos column. It is the third value in AddPasswordsDiscoRow's ItemArray order.
        ''' </summary>
        Public ReadOnly Property PermisosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermisos
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted
        ''' yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed access. An out-of-range index throws from Rows before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PasswordsDiscoRow
            Get
                Return CType(Me.Rows(index),PasswordsDiscoRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row built by this table's NewRow. Rows.Add rejects a row that belongs to another
        ''' table or has already been added.
        ''' </summary>
        Public Overloads Sub AddPasswordsDiscoRow(ByVal row As PasswordsDiscoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values go in by position, so the argument
        ''' order must match the column order Usuario, PassWord, Permisos. For example, after
        ''' AddPasswordsDiscoRow(7D, p, q), FindByUsuario(7D) returns that row.
        ''' </summary>
        Public Overloads Function AddPasswordsDiscoRow(ByVal Usuario As Decimal, ByVal PassWord As String, ByVal Permisos As String) As PasswordsDiscoRow
            Dim rowPasswordsDiscoRow As PasswordsDiscoRow = CType(Me.NewRow,PasswordsDiscoRow)
            Dim columnValuesArray() As Object = New Object() {Usuario, PassWord, Permisos}
            ' Assigning ItemArray sets all three cells at once. A value the column cannot convert
            ' makes the assignment throw before the row is added.
            rowPasswordsDiscoRow.ItemArray = columnValuesArray
            ' The row joins the table here. With EnforceConstraints on, a row whose key repeats an
            ' existing one is rejected at this point.
            Me.Rows.Add(rowPasswordsDiscoRow)
            Return rowPasswordsDiscoRow
        End Function

        ''' <summary>
        ''' Passes one value to Rows.Find, so it works only while the table's primary key is the
        ''' single column searched. It returns Nothing when no row matches, and Find throws
        ''' MissingPrimaryKeyException if the table has no key.
        ''' </summary>
        Public Function FindByUsuario(ByVal Usuario As Decimal) As PasswordsDiscoRow
            Return CType(Me.Rows.Find(New Object() {Usuario}),PasswordsDiscoRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a table made by CreateInstance. InitVars then
        ''' re-binds the column fields to the copy's own columns, so its accessors do not return
        ''' this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PasswordsDiscoDataTable = CType(MyBase.Clone,PasswordsDiscoDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy to make the new instance, which keeps the copy typed as
        ''' PasswordsDiscoDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PasswordsDiscoDataTable()
        End Function

        ''' <summary>
        ''' Binds the three column fields by name from Columns. A name that is not present leaves
        ''' its field Nothing, and the accessors then return Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnPermisos = MyBase.Columns("Permisos")
        End Sub
    End Class

    Partial Public Class PasswordsDiscoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cast once at construction, so the typed properties reach UsuarioColumn and
        ''' the others without casting Me.Table again.
        ''' </summary>
        Private tablePasswordsDisco As PasswordsDiscoDataTable

        ''' <summary>
        ''' Friend, so rows come from the table's own row building. The builder attaches the row to
        ''' its table before the cast reads Me.Table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePasswordsDisco = CType(Me.Table,PasswordsDiscoDataTable)
        End Sub

        ''' <summary>
        ''' Decimal view of Usuario. A DBNull cell fails the cast and is rethrown as
        ''' StrongTypingException. Changing it on an attached row changes the value FindByUsuario
        ''' matches.
        ''' </summary>
        Public Property Usuario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePasswordsDisco.UsuarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'PasswordsDisco' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePasswordsDisco.UsuarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of PassWord. The getter throws StrongTypingException on DBNull, so callers
        ''' that accept an empty cell check row.IsNull first.
        ''' </summary>
        Public Property PassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tablePasswordsDisco.PassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'PasswordsDisco' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePasswordsDisco.PassWordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of Permisos. DBNull raises StrongTypingException, while an empty string is
        ''' returned as is.
        ''' </summary>
        Public Property Permisos() As String
            Get
                Try 
                    Return CType(Me(Me.tablePasswordsDisco.PermisosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permisos' in table 'PasswordsDisco' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePasswordsDisco.PermisosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for PasswordsDisco row events. It carries the typed row and the DataRowAction,
    ''' both fixed at construction and exposed read-only.
    ''' </summary>
    Public Class PasswordsDiscoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Typed row the event concerns, stored as given.
        ''' </summary>
        Private eventRow As PasswordsDiscoRow

        ''' <summary>
        ''' Action copied from the table's event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchecked. A Nothing row is kept as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As PasswordsDiscoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the stored typed row. During deletion events that row is in or entering the
        ''' Deleted state.
        ''' </summary>
        Public ReadOnly Property Row() As PasswordsDiscoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the stored action, so a handler can branch on Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
