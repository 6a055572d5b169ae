Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilesTpv: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilesTpv

    ''' <summary>
    ''' Cached reference to the article-per-profile table. InitClass points it at the instance it
    ''' adds to Tables. InitVars reads it again by name after Clone or after a removal, so it never
    ''' keeps pointing at a table the set no longer holds.
    ''' </summary>
    Private tableTpv_ArticulosPerfil As Tpv_ArticulosPerfilDataTable

    ''' <summary>
    ''' Cached reference to the associated-departments table, kept up to date the same way. InitVars
    ''' looks it up under the name "Tpv_DepartamentosAsociadosPerfil".
    ''' </summary>
    Private tableTpv_DepartamentosAsociadosPerfil As Tpv_DepartamentosAsociadosPerfilDataTable

    ''' <summary>
    ''' Cached reference to the department-profile table, kept up to date the same way. Its table
    ''' type declares the (Linea, Perfil) primary key that FindByLineaPerfil searches.
    ''' </summary>
    Private tableDepartamentos_Perfiles As Departamentos_PerfilesDataTable

    ''' <summary>
    ''' Backing value for the SchemaSerializationMode override. It starts as IncludeSchema, and
    ''' InitClass writes the same value again, so a new set serializes its schema with its data
    ''' unless a caller switches it to ExcludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the set in a fixed order: InitClass creates the three tables, then one handler is
    ''' attached to both the Tables and Relations collections. BeginInit and EndInit wrap the whole
    ''' build into a single initialization batch. The handler is attached after the tables are
    ''' added, and it ignores adds anyway, so building the tables never re-runs InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single delegate instance serves both collections. Removing either a table or a
        ' relation therefore leads to the same InitVars call.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Only the collection-change notification is hooked. Renaming a table does not raise it,
        ' so a renamed table keeps its cached field until a later removal, or a Clone, makes
        ' InitVars run.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids. Content visibility makes component
    ''' serialization write the table's contents instead of assigning a new table object.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_ArticulosPerfil() As Tpv_ArticulosPerfilDataTable
        Get
            ' Returns the cached field without searching Tables. After the table is removed and
            ' SchemaChanged has run, this returns Nothing.
            Return Me.tableTpv_ArticulosPerfil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_DepartamentosAsociadosPerfil() As Tpv_DepartamentosAsociadosPerfilDataTable
        Get
            ' Cached-field getter like Tpv_ArticulosPerfil. It returns Nothing once the table has
            ' been removed from the set.
            Return Me.tableTpv_DepartamentosAsociadosPerfil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Departamentos_Perfiles() As Departamentos_PerfilesDataTable
        Get
            ' Cached-field getter like the other two. Its table has the primary key used by
            ' FindByLineaPerfil, so callers look up department lines through this property.
            Return Me.tableDepartamentos_Perfiles
        End Get
    End Property

    ''' <summary>
    ''' The mode is kept in a private field instead of in the base class. Clone therefore copies it
    ''' by hand so the copy serializes the same way.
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
    ''' Shadows hides the base property but returns the same collection. The typed properties above
    ''' and Tables("name") therefore give back the very same table objects.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' InitClass adds no relations, so this collection is empty unless a caller adds some. Removing
    ''' one of them still triggers SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this when a derived set must build its own schema. It repeats the
    ''' constructor's InitClass inside BeginInit and EndInit but does not attach SchemaChanged.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone creates another DsPerfilesTpv and copies the schema (tables, columns,
    ''' constraints) but no rows. The two steps after it make that copy usable through its typed
    ''' properties.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPerfilesTpv = CType(MyBase.Clone,DsPerfilesTpv)
        ' Points the clone's cached table fields, and through InitVars(True) each table's column
        ' fields, at the objects its Tables collection actually holds. It finds them by name.
        cln.InitVars
        ' The mode lives in a private field that the base Clone knows nothing about, so it is
        ' copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Always passes True. Each table found also refreshes its column fields, which is what Clone
    ''' and SchemaChanged need.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Refreshes the three cached table fields from Tables by name. With initTable False only the
    ''' table references change. With True, each table that is found also refreshes its own column
    ''' handles.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table has this name, the lookup yields Nothing and the field becomes Nothing. If a
        ' table has this name but is not of the typed class, the CType cast throws
        ' InvalidCastException.
        Me.tableTpv_ArticulosPerfil = CType(MyBase.Tables("Tpv_ArticulosPerfil"),Tpv_ArticulosPerfilDataTable)
        If (initTable = true) Then
            ' Skips the column refresh for a table that is not in the set, leaving the field
            ' Nothing instead of failing.
            If (Not (Me.tableTpv_ArticulosPerfil) Is Nothing) Then
                Me.tableTpv_ArticulosPerfil.InitVars
            End If
        End If
        ' Same lookup-and-refresh step for the associated-departments table, under its exact table
        ' name.
        Me.tableTpv_DepartamentosAsociadosPerfil = CType(MyBase.Tables("Tpv_DepartamentosAsociadosPerfil"),Tpv_DepartamentosAsociadosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_DepartamentosAsociadosPerfil) Is Nothing) Then
                Me.tableTpv_DepartamentosAsociadosPerfil.InitVars
            End If
        End If
        ' Same lookup-and-refresh step for the department-profile table. Its InitVars rebinds all
        ' sixteen column fields by name.
        Me.tableDepartamentos_Perfiles = CType(MyBase.Tables("Departamentos_Perfiles"),Departamentos_PerfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentos_Perfiles) Is Nothing) Then
                Me.tableDepartamentos_Perfiles.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema once per instance: set-level names and settings, then the three typed
    ''' tables in a fixed order. That makes Tables(0), Tables(1) and Tables(2) the article,
    ''' associated-department and department-profile tables.
    ''' </summary>
    Private Sub InitClass()
        ' WriteXml and WriteXmlSchema use DataSetName and Namespace as the root element and target
        ' namespace. Changing either changes the XML this set writes and expects to read back.
        Me.DataSetName = "DsPerfilesTpv"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilesTpv.xsd"
        ' With EnforceConstraints True, the unique (Linea, Perfil) key on Departamentos_Perfiles
        ' is checked on every add or edit. It is not deferred until enforcement is switched back
        ' on.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created before it is added to Tables. Its own constructor has therefore
        ' already set its TableName and columns when it joins the set.
        Me.tableTpv_ArticulosPerfil = New Tpv_ArticulosPerfilDataTable()
        MyBase.Tables.Add(Me.tableTpv_ArticulosPerfil)
        Me.tableTpv_DepartamentosAsociadosPerfil = New Tpv_DepartamentosAsociadosPerfilDataTable()
        MyBase.Tables.Add(Me.tableTpv_DepartamentosAsociadosPerfil)
        Me.tableDepartamentos_Perfiles = New Departamentos_PerfilesDataTable()
        MyBase.Tables.Add(Me.tableDepartamentos_Perfiles)
    End Sub

    ''' <summary>
    ''' Reacts only to Remove actions. After a table or relation is removed, InitVars reads the
    ''' three tables again by name, so the field of a removed table becomes Nothing. Add and Refresh
    ''' actions are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the article-per-profile row events. The event argument carries the row
    ''' already typed as Tpv_ArticulosPerfilRow, so handlers need no cast.
    ''' </summary>
    Public Delegate Sub Tpv_ArticulosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ArticulosPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the associated-department row events. Its argument type holds a
    ''' Tpv_DepartamentosAsociadosPerfilRow and the DataRowAction.
    ''' </summary>
    Public Delegate Sub Tpv_DepartamentosAsociadosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_DepartamentosAsociadosPerfilRowChangeEvent)

    ''' <summary>
    ''' Handler signature used by the four Departamentos_Perfiles row events declared on that table,
    ''' each raised from the matching OnRow override.
    ''' </summary>
    Public Delegate Sub Departamentos_PerfilesRowChangeEventHandler(ByVal sender As Object, ByVal e As Departamentos_PerfilesRowChangeEvent)

    Partial Public Class Tpv_ArticulosPerfilDataTable

        ''' <summary>
        ''' One DataColumn field per column of Tpv_ArticulosPerfil. InitClass or InitVars sets them,
        ''' and the row class reads values through them instead of looking columns up by name on
        ''' every access.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        Private columnCod_Articulo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the Posicion_Pantalla column. The row property of the same name reads it as
        ''' Decimal.
        ''' </summary>
        Private columnPosicion_Pantalla As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the Descripcion column. The row property reads it as String.
        ''' </summary>
        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        ''' <summary>
        ''' Nivel_Impresion and Tipo_Agrupacion_General each have a _Sub companion column, held in
        ''' two further fields below.
        ''' </summary>
        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnNivel_Impresion_Sub As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General_Sub As Global.System.Data.DataColumn

        ''' <summary>
        ''' Ruta_Grafico and the three Descripcion_Graf_Lin fields after it hold String columns for
        ''' the same row.
        ''' </summary>
        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnDescripcion_Graf_Lin_1 As Global.System.Data.DataColumn

        Private columnDescripcion_Graf_Lin_2 As Global.System.Data.DataColumn

        Private columnDescripcion_Graf_Lin_3 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Color_Fondo and Color_Letra are read as Integer by the row class, not as Decimal like
        ''' most numeric columns here.
        ''' </summary>
        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        Private columnDescripcion_Ticket As Global.System.Data.DataColumn

        Private columnDescripcion_Display As Global.System.Data.DataColumn

        Private columnDescripcion_Cocina As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the Cod_Iva_Venta column. The separate Iva column further down is also read as
        ''' Decimal.
        ''' </summary>
        Private columnCod_Iva_Venta As Global.System.Data.DataColumn

        Private columnImpresoras_Aux As Global.System.Data.DataColumn

        ''' <summary>
        ''' Vendible through Avisar_Modif_Precio_Peso (seven fields) are all read as Boolean by the
        ''' row class.
        ''' </summary>
        Private columnVendible As Global.System.Data.DataColumn

        Private columnEs_Articulo_Vendible_TPV As Global.System.Data.DataColumn

        Private columnDescripcion_Libre As Global.System.Data.DataColumn

        Private columnConfimacion_Precio As Global.System.Data.DataColumn

        Private columnNo_Imprimir_Ticket_Si_Valor_Cero As Global.System.Data.DataColumn

        Private columnNo_Avisar_Si_Precio_O_Unid_Cero As Global.System.Data.DataColumn

        Private columnAvisar_Modif_Precio_Peso As Global.System.Data.DataColumn

        ''' <summary>
        ''' PVP1 to PVP5 hold five numbered price columns. The proportion and combined-price groups
        ''' below repeat the same 1 to 5 numbering.
        ''' </summary>
        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Proportion slot 1 has only a description column. Slots 2 to 9 each have an activation
        ''' flag, a quantity, a description, five PVP prices and a PLU, which is 8 slots times 10
        ''' columns, or 80 columns.
        ''' </summary>
        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Activation flags exist only for slots 2 to 9. No Activar_Proporcion_1 column is
        ''' declared.
        ''' </summary>
        Private columnActivar_Proporcion_2 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_3 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_4 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_5 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_6 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_7 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_8 As Global.System.Data.DataColumn

        Private columnActivar_Proporcion_9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' One quantity column per proportion slot, 2 to 9, each read as Decimal.
        ''' </summary>
        Private columnCantidad_Descontar_Proporcion_2 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_3 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_4 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_5 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_6 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_7 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_8 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Descriptions for slots 2 to 9. The slot 1 description is the separate field declared
        ''' above the activation flags.
        ''' </summary>
        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The PVP1 price for each slot 2 to 9. The next four blocks repeat this for PVP2 to PVP5,
        ''' making 5 price levels times 8 slots, or 40 columns.
        ''' </summary>
        Private columnPVP1_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' One PLU column per slot, 2 to 9, each read as Decimal like the article code.
        ''' </summary>
        Private columnPLU_Descontar_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_9 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Comment-profile code and its automatic-activation flag are stored in these two
        ''' consecutive columns.
        ''' </summary>
        Private columnCod_Perfil_Comentario As Global.System.Data.DataColumn

        Private columnActivar_Coment_Auto As Global.System.Data.DataColumn

        Private columnCombinable As Global.System.Data.DataColumn

        Private columnDescripcion_Combinado As Global.System.Data.DataColumn

        ''' <summary>
        ''' Five base and five auxiliary combined prices, numbered 1 to 5 like PVP1 to PVP5.
        ''' </summary>
        Private columnPrecio_Base_Combinado_1 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_2 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_3 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_4 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_5 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_1 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_2 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_3 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_4 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Flags and codes describing how the combined option is associated: always-on, obligation,
        ''' association type, department and screen.
        ''' </summary>
        Private columnActivar_Siempre_Combinado As Global.System.Data.DataColumn

        Private columnObligatoriedad_Combinado As Global.System.Data.DataColumn

        Private columnTipo_Asociacion_Combinado As Global.System.Data.DataColumn

        Private columnDepto_Asoc_Combinado As Global.System.Data.DataColumn

        Private columnMaxipantalla_Asoc_Combinado As Global.System.Data.DataColumn

        ''' <summary>
        ''' Loyalty-point columns: a Boolean switch followed by four Decimal amounts and a gift
        ''' flag.
        ''' </summary>
        Private columnArticulo_Con_Puntos As Global.System.Data.DataColumn

        Private columnPuntos_Extras As Global.System.Data.DataColumn

        Private columnPuntos_Por_Cada_X_Importe As Global.System.Data.DataColumn

        Private columnPuntos_Regalar_Y_Puntos As Global.System.Data.DataColumn

        Private columnArticulo_Regalo As Global.System.Data.DataColumn

        Private columnPuntos_Necesarios_Art_Regalo As Global.System.Data.DataColumn

        Private columnPrecio_Modificable As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnEs_Peso As Global.System.Data.DataColumn

        ''' <summary>
        ''' PMC and UPC are kept as bare abbreviations. The row class reads both as Decimal.
        ''' </summary>
        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Association codes for menu and fast-food links. Treatment, suggestion, pack and
        ''' supplement-profile codes follow further down.
        ''' </summary>
        Private columnCodigoAsocMenu As Global.System.Data.DataColumn

        Private columnCodigoAsocFastFood As Global.System.Data.DataColumn

        ''' <summary>
        ''' Five z-prefixed fast-food base prices and a z-prefixed rounding column. The accessor
        ''' properties keep the z prefix.
        ''' </summary>
        Private columnzPrecio_Base1_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base2_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base3_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base4_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base5_Fastfood As Global.System.Data.DataColumn

        Private columnzRedondear_Precio_Fastfood As Global.System.Data.DataColumn

        Private columnArticulo_Dos_Por_Uno As Global.System.Data.DataColumn

        ''' <summary>
        ''' The SDO_ group: per-unit value, unit count, application type, PLU, department, price
        ''' type and an offer text.
        ''' </summary>
        Private columnSDO_Por_Cada_Unidad As Global.System.Data.DataColumn

        Private columnSDO_Aplicar_x_Unidades As Global.System.Data.DataColumn

        Private columnSDO_Tipo_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Plu_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Depar_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Tipo_Precio_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Desc_Texto_Oferta As Global.System.Data.DataColumn

        Private columnActivar_Coste_Manual_En_Ventas As Global.System.Data.DataColumn

        Private columnCoste_Manual As Global.System.Data.DataColumn

        ''' <summary>
        ''' The only two Date columns of the table, the start and end of the offer.
        ''' </summary>
        Private columnFecha_Inicial_Oferta As Global.System.Data.DataColumn

        Private columnFecha_Final_Oferta As Global.System.Data.DataColumn

        ''' <summary>
        ''' Offer type selector followed by the column groups of offer types 1 to 5, each group
        ''' prefixed with its number.
        ''' </summary>
        Private columnTipo_Oferta_Activa As Global.System.Data.DataColumn

        Private columnOferta1_Precio As Global.System.Data.DataColumn

        Private columnOferta1_Dto As Global.System.Data.DataColumn

        Private columnOferta2_Cada_x_Uds As Global.System.Data.DataColumn

        Private columnOferta2_x_Uds_Regalo As Global.System.Data.DataColumn

        Private columnOferta2_Plu_Regalo As Global.System.Data.DataColumn

        Private columnOferta2_Descrip_Regalo As Global.System.Data.DataColumn

        Private columnOferta3_Primeras_x_Uds As Global.System.Data.DataColumn

        Private columnOferta3_TipoPrecio_Primeras As Global.System.Data.DataColumn

        Private columnOferta3_Precio_Primeras As Global.System.Data.DataColumn

        Private columnOferta3_Siguientes_x_Uds As Global.System.Data.DataColumn

        Private columnOferta3_Precio_Siguientes As Global.System.Data.DataColumn

        Private columnOferta4_Cada_x_Uds As Global.System.Data.DataColumn

        Private columnOferta4_Precio As Global.System.Data.DataColumn

        Private columnTara As Global.System.Data.DataColumn

        Private columnEntrada As Global.System.Data.DataColumn

        Private columnCodigoAsocTratamiento As Global.System.Data.DataColumn

        Private columnProducto_Servicio As Global.System.Data.DataColumn

        Private columnVisible_EnTpv As Global.System.Data.DataColumn

        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn

        Private columnConRebajas As Global.System.Data.DataColumn

        ''' <summary>
        ''' Three numbered pairs of price and discount for Rebajas.
        ''' </summary>
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn

        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn

        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn

        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Offer 5 holds four numbered tiers, each with from-units, to-units, price and discount,
        ''' for 16 columns.
        ''' </summary>
        Private columnOferta5_Desde_x_Uds_1 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_1 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_1 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_1 As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_2 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_2 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_2 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_2 As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_3 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_3 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_3 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_3 As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_4 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_4 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_4 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_4 As Global.System.Data.DataColumn

        Private columnCodigoAsocSugerencias As Global.System.Data.DataColumn

        Private columnTamanyo_Plus As Global.System.Data.DataColumn

        Private columnTamanyo_Plus_Sub As Global.System.Data.DataColumn

        Private columnPack_PrecioFijo_SumarPrecio As Global.System.Data.DataColumn

        Private columnCodigoAsocPack As Global.System.Data.DataColumn

        Private columnPrefijo_Texto_Oferta As Global.System.Data.DataColumn

        Private columnCodigoAsocPerfilSuplementos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Dto1 to Dto5 hold five numbered discount columns, read as Decimal.
        ''' </summary>
        Private columnDto1 As Global.System.Data.DataColumn

        Private columnDto2 As Global.System.Data.DataColumn

        Private columnDto3 As Global.System.Data.DataColumn

        Private columnDto4 As Global.System.Data.DataColumn

        Private columnDto5 As Global.System.Data.DataColumn

        Private columnAplicarDtosDelArticuloEn_Proporciones As Global.System.Data.DataColumn

        Private columnAplicarDtosDelArticuloEn_Combinados As Global.System.Data.DataColumn

        Private columnOferta2_Dep_Regalo As Global.System.Data.DataColumn

        Private columnNO_VenderComoInvitacion As Global.System.Data.DataColumn

        ''' <summary>
        ''' AplicarDtosDelArticuloEn_Fastfood1 and AplicarDtosDelArticuloEn_Tratamientos1 are
        ''' separate columns from the unsuffixed Fastfood and Tratamientos columns declared at the
        ''' end of this list.
        ''' </summary>
        Private columnAplicarDtosDelArticuloEn_Fastfood1 As Global.System.Data.DataColumn

        Private columnAplicarDtosDelArticuloEn_Tratamientos1 As Global.System.Data.DataColumn

        Private columnOferta2_TipoPrecio_Primeras As Global.System.Data.DataColumn

        ''' <summary>
        ''' Read as Integer by the row class, like the two colour columns.
        ''' </summary>
        Private columnRegimenIvaForzado As Global.System.Data.DataColumn

        Private columnAplicarDtosDelArticuloEn_Fastfood As Global.System.Data.DataColumn

        Private columnAplicarDtosDelArticuloEn_Tratamientos As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass. The table then already carries the name
        ''' "Tpv_ArticulosPerfil" that DsPerfilesTpv.InitVars uses to find it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_ArticulosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the identity settings of another table without its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from that table's
        ''' DataSet, so otherwise this table keeps inheriting them. The source table must belong to
        ''' a DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, so two CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not
            ' inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached Perfil DataColumn. It is Nothing until InitClass or InitVars has run.
        ''' It works with any DataRow indexer, for example row(table.PerfilColumn).
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Cod_Articulo, used by the row's Cod_Articulo property.
        ''' </summary>
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Posicion_Pantalla.
        ''' </summary>
        Public ReadOnly Property Posicion_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion_Pantalla
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Descripcion. The associated-departments and department-profile tables
        ''' each have their own Descripcion column object.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Cod_Depto_Venta.
        ''' </summary>
        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Nivel_Impresion. Its _Sub companion has its own accessor further down.
        ''' </summary>
        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        ''' <summary>
        ''' Column handle for the _Sub companion of Nivel_Impresion.
        ''' </summary>
        Public ReadOnly Property Nivel_Impresion_SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion_Sub
            End Get
        End Property

        ''' <summary>
        ''' Column handle for the _Sub companion of Tipo_Agrupacion_General.
        ''' </summary>
        Public ReadOnly Property Tipo_Agrupacion_General_SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General_Sub
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Ruta_Grafico, followed by the three graphic-line description
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        Public ReadOnly Property Descripcion_Graf_Lin_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Graf_Lin_1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Graf_Lin_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Graf_Lin_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Graf_Lin_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Graf_Lin_3
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Color_Fondo. The row reads this column's values as Integer.
        ''' </summary>
        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Color_Letra. The row reads this column's values as Integer.
        ''' </summary>
        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

        ''' <summary>
        ''' Ticket, display and kitchen descriptions each have their own column handle.
        ''' </summary>
        Public ReadOnly Property Descripcion_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ticket
            End Get
        End Property

        Public ReadOnly Property Descripcion_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Display
            End Get
        End Property

        Public ReadOnly Property Descripcion_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Cocina
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Cod_Iva_Venta.
        ''' </summary>
        Public ReadOnly Property Cod_Iva_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva_Venta
            End Get
        End Property

        Public ReadOnly Property Impresoras_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresoras_Aux
            End Get
        End Property

        ''' <summary>
        ''' Start of the Boolean flag accessors, Vendible through Avisar_Modif_Precio_Peso.
        ''' </summary>
        Public ReadOnly Property VendibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendible
            End Get
        End Property

        Public ReadOnly Property Es_Articulo_Vendible_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Articulo_Vendible_TPV
            End Get
        End Property

        Public ReadOnly Property Descripcion_LibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Libre
            End Get
        End Property

        Public ReadOnly Property Confimacion_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfimacion_Precio
            End Get
        End Property

        Public ReadOnly Property No_Imprimir_Ticket_Si_Valor_CeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Imprimir_Ticket_Si_Valor_Cero
            End Get
        End Property

        Public ReadOnly Property No_Avisar_Si_Precio_O_Unid_CeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Avisar_Si_Precio_O_Unid_Cero
            End Get
        End Property

        Public ReadOnly Property Avisar_Modif_Precio_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisar_Modif_Precio_Peso
            End Get
        End Property

        ''' <summary>
        ''' PVP1 to PVP5 accessors, one per numbered price column.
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
        ''' Slot 1 description accessor. The slot 2 to 9 accessors follow, grouped by kind rather
        ''' than by slot.
        ''' </summary>
        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
            End Get
        End Property

        ''' <summary>
        ''' Activation flag accessors for slots 2 to 9.
        ''' </summary>
        Public ReadOnly Property Activar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Activar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' Quantity accessors for slots 2 to 9.
        ''' </summary>
        Public ReadOnly Property Cantidad_Descontar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' Description accessors for slots 2 to 9.
        ''' </summary>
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
        ''' PVP1 accessors for slots 2 to 9. The PVP2 to PVP5 blocks follow in the same slot order.
        ''' </summary>
        Public ReadOnly Property PVP1_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' PLU accessors for slots 2 to 9.
        ''' </summary>
        Public ReadOnly Property PLU_Descontar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_9
            End Get
        End Property

        ''' <summary>
        ''' Comment-profile code and auto-comment flag accessors.
        ''' </summary>
        Public ReadOnly Property Cod_Perfil_ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Perfil_Comentario
            End Get
        End Property

        Public ReadOnly Property Activar_Coment_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Coment_Auto
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the combined-option columns, from Combinable to
        ''' Maxipantalla_Asoc_Combinado.
        ''' </summary>
        Public ReadOnly Property CombinableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombinable
            End Get
        End Property

        Public ReadOnly Property Descripcion_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Combinado
            End Get
        End Property

        ''' <summary>
        ''' Base combined-price accessors 1 to 5. The auxiliary ones follow.
        ''' </summary>
        Public ReadOnly Property Precio_Base_Combinado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_1
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_2
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_3
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_4
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_5
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_1
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_2
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_3
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_4
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_5
            End Get
        End Property

        Public ReadOnly Property Activar_Siempre_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Siempre_Combinado
            End Get
        End Property

        Public ReadOnly Property Obligatoriedad_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedad_Combinado
            End Get
        End Property

        Public ReadOnly Property Tipo_Asociacion_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Asociacion_Combinado
            End Get
        End Property

        Public ReadOnly Property Depto_Asoc_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepto_Asoc_Combinado
            End Get
        End Property

        Public ReadOnly Property Maxipantalla_Asoc_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxipantalla_Asoc_Combinado
            End Get
        End Property

        ''' <summary>
        ''' Loyalty-point column accessors.
        ''' </summary>
        Public ReadOnly Property Articulo_Con_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Con_Puntos
            End Get
        End Property

        Public ReadOnly Property Puntos_ExtrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Extras
            End Get
        End Property

        Public ReadOnly Property Puntos_Por_Cada_X_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Por_Cada_X_Importe
            End Get
        End Property

        Public ReadOnly Property Puntos_Regalar_Y_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalar_Y_Puntos
            End Get
        End Property

        Public ReadOnly Property Articulo_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Regalo
            End Get
        End Property

        Public ReadOnly Property Puntos_Necesarios_Art_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Necesarios_Art_Regalo
            End Get
        End Property

        Public ReadOnly Property Precio_ModificableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Modificable
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property Es_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Peso
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        ''' <summary>
        ''' Association-code accessors for menu and fast food.
        ''' </summary>
        Public ReadOnly Property CodigoAsocMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocMenu
            End Get
        End Property

        Public ReadOnly Property CodigoAsocFastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocFastFood
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the z-prefixed fast-food columns. The row class defines no typed
        ''' properties for these, so values are read through row(column).
        ''' </summary>
        Public ReadOnly Property zPrecio_Base1_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base1_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base2_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base2_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base3_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base3_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base4_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base4_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base5_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base5_Fastfood
            End Get
        End Property

        Public ReadOnly Property zRedondear_Precio_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzRedondear_Precio_Fastfood
            End Get
        End Property

        Public ReadOnly Property Articulo_Dos_Por_UnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Dos_Por_Uno
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the SDO_ column group.
        ''' </summary>
        Public ReadOnly Property SDO_Por_Cada_UnidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Por_Cada_Unidad
            End Get
        End Property

        Public ReadOnly Property SDO_Aplicar_x_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Aplicar_x_Unidades
            End Get
        End Property

        Public ReadOnly Property SDO_Tipo_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Tipo_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Plu_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Plu_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Depar_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Depar_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Tipo_Precio_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Tipo_Precio_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Desc_Texto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Desc_Texto_Oferta
            End Get
        End Property

        Public ReadOnly Property Activar_Coste_Manual_En_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Coste_Manual_En_Ventas
            End Get
        End Property

        Public ReadOnly Property Coste_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_Manual
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the two Date columns of the offer period.
        ''' </summary>
        Public ReadOnly Property Fecha_Inicial_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial_Oferta
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Oferta
            End Get
        End Property

        ''' <summary>
        ''' Offer selector and offer 1 to 4 column accessors.
        ''' </summary>
        Public ReadOnly Property Tipo_Oferta_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Activa
            End Get
        End Property

        Public ReadOnly Property Oferta1_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Precio
            End Get
        End Property

        Public ReadOnly Property Oferta1_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Dto
            End Get
        End Property

        Public ReadOnly Property Oferta2_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta2_x_Uds_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_x_Uds_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Plu_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Plu_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Descrip_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Descrip_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta3_Primeras_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Primeras_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_TipoPrecio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Siguientes_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Siguientes_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_SiguientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Siguientes
            End Get
        End Property

        Public ReadOnly Property Oferta4_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta4_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Precio
            End Get
        End Property

        ''' <summary>
        ''' Tara, Entrada, treatment code and Producto_Servicio accessors.
        ''' </summary>
        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property

        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property

        Public ReadOnly Property CodigoAsocTratamientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocTratamiento
            End Get
        End Property

        Public ReadOnly Property Producto_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_Servicio
            End Get
        End Property

        ''' <summary>
        ''' Visible_EnTpv has an accessor but no typed row property, so it is read through
        ''' row(VisibleEnTpvColumn).
        ''' </summary>
        Public ReadOnly Property Visible_EnTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisible_EnTpv
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_PorTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_PorTyc
            End Get
        End Property

        ''' <summary>
        ''' ConRebajas accessor, followed by the three price and discount pairs.
        ''' </summary>
        Public ReadOnly Property ConRebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConRebajas
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the 16 offer-5 tier columns, four per tier.
        ''' </summary>
        Public ReadOnly Property Oferta5_Desde_x_Uds_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_4
            End Get
        End Property

        ''' <summary>
        ''' Suggestion, size, pack and text-prefix accessors.
        ''' </summary>
        Public ReadOnly Property CodigoAsocSugerenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocSugerencias
            End Get
        End Property

        Public ReadOnly Property Tamanyo_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_Plus
            End Get
        End Property

        Public ReadOnly Property Tamanyo_Plus_SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_Plus_Sub
            End Get
        End Property

        Public ReadOnly Property Pack_PrecioFijo_SumarPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPack_PrecioFijo_SumarPrecio
            End Get
        End Property

        Public ReadOnly Property CodigoAsocPackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocPack
            End Get
        End Property

        Public ReadOnly Property Prefijo_Texto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefijo_Texto_Oferta
            End Get
        End Property

        Public ReadOnly Property CodigoAsocPerfilSuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocPerfilSuplementos
            End Get
        End Property

        ''' <summary>
        ''' Dto1 to Dto5 accessors.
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
        ''' Accessors for the flags that apply the article's discounts in proportions, combined
        ''' options, fast food and treatments. The numbered 1 variants are distinct columns.
        ''' </summary>
        Public ReadOnly Property AplicarDtosDelArticuloEn_ProporcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Proporciones
            End Get
        End Property

        Public ReadOnly Property AplicarDtosDelArticuloEn_CombinadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Combinados
            End Get
        End Property

        Public ReadOnly Property Oferta2_Dep_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Dep_Regalo
            End Get
        End Property

        Public ReadOnly Property NO_VenderComoInvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_VenderComoInvitacion
            End Get
        End Property

        Public ReadOnly Property AplicarDtosDelArticuloEn_Fastfood1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Fastfood1
            End Get
        End Property

        Public ReadOnly Property AplicarDtosDelArticuloEn_Tratamientos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Tratamientos1
            End Get
        End Property

        Public ReadOnly Property Oferta2_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_TipoPrecio_Primeras
            End Get
        End Property

        ''' <summary>
        ''' RegimenIvaForzado accessor. The row reads this column's values as Integer.
        ''' </summary>
        Public ReadOnly Property RegimenIvaForzadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenIvaForzado
            End Get
        End Property

        Public ReadOnly Property AplicarDtosDelArticuloEn_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Fastfood
            End Get
        End Property

        Public ReadOnly Property AplicarDtosDelArticuloEn_TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Tratamientos
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count. Rows marked Deleted stay in Rows until AcceptChanges, so they
        ''' are still counted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts Rows(index) to the typed row. A bad index throws from the Rows collection. A row
        ''' marked Deleted is still returned, but reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ArticulosPerfilRow
            Get
                Return CType(Me.Rows(index),Tpv_ArticulosPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging, raised by OnRowChanging after the base event.
        ''' </summary>
        Public Event Tpv_ArticulosPerfilRowChanging As Tpv_ArticulosPerfilRowChangeEventHandler

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, so the cast always succeeds. The row comes back
        ''' detached with column defaults and must be added through Rows.Add before it belongs to
        ''' the table.
        ''' </summary>
        Public Function NewTpv_ArticulosPerfilRow() As Tpv_ArticulosPerfilRow
            Return CType(Me.NewRow,Tpv_ArticulosPerfilRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, whether through NewRow or while
        ''' loading. Every row in this table is therefore a Tpv_ArticulosPerfilRow, which is what
        ''' makes the casts in Item and in the event raisers valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ArticulosPerfilRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to allocate when it builds row arrays. Arrays the
        ''' table returns, for example from Select, can therefore be cast to
        ''' Tpv_ArticulosPerfilRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ArticulosPerfilRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so the untyped RowChanged event fires before the typed event. Both
        ''' carry the same row and the same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_ArticulosPerfilRowChanged(Me, New Tpv_ArticulosPerfilRowChangeEvent(CType(e.Row,Tpv_ArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for RowChanging: the untyped event first, then the typed one wrapping the row
        ''' being changed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_ArticulosPerfilRowChanging(Me, New Tpv_ArticulosPerfilRowChangeEvent(CType(e.Row,Tpv_ArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed RowDeleted notification, raised after the base event. The row is already in the
        ''' Deleted state here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_ArticulosPerfilRowDeleted(Me, New Tpv_ArticulosPerfilRowChangeEvent(CType(e.Row,Tpv_ArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed RowDeleting notification, raised after the base event while the row still holds
        ''' its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_ArticulosPerfilRowDeleting(Me, New Tpv_ArticulosPerfilRowChangeEvent(CType(e.Row,Tpv_ArticulosPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted. A later
        ''' adapter Update therefore never sends a DELETE for it. Call row.Delete() when the
        ''' database row must go too.
        ''' </summary>
        Public Sub RemoveTpv_ArticulosPerfilRow(ByVal row As Tpv_ArticulosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_ArticulosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cast once in the constructor so each property reaches its column
        ''' handle without a cast on every access.
        ''' </summary>
        Private tableTpv_ArticulosPerfil As Tpv_ArticulosPerfilDataTable

        ''' <summary>
        ''' Friend, so only NewRowFromBuilder creates rows. The builder has already attached the row
        ''' to this table, so the cast of Me.Table succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_ArticulosPerfil = CType(Me.Table,Tpv_ArticulosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Reads Perfil through the cached column handle. If the value is DBNull, CType throws
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' inner exception. Any other failed conversion gives the same DBNull message. If
        ''' PerfilColumn is Nothing, the indexer throws ArgumentNullException, which this catch does
        ''' not handle. The setter stores the Decimal; the row indexer checks it against the column
        ''' type and raises column-change events.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Cod_Articulo. DBNull ends in StrongTypingException, because these
        ''' getters never return a default value.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Posicion_Pantalla. Decimal keeps fractional digits exactly, so 1.5 comes
        ''' back as 1.5, not as a rounded binary value.
        ''' </summary>
        Public Property Posicion_Pantalla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Posicion_PantallaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion_Pantalla' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Posicion_PantallaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion. Under Option Strict Off CType uses VB conversion rules, and
        ''' DBNull still fails and becomes StrongTypingException instead of returning Nothing or an
        ''' empty string.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting Nothing stores a null reference, which the DataRow indexer treats as
                ' DBNull. The next read of Descripcion then throws StrongTypingException.
                Me(Me.tableTpv_ArticulosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Cod_Depto_Venta. A new row that was never assigned this column holds the
        ''' column default, which may be DBNull and then throws here.
        ''' </summary>
        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Nivel_Impresion. The companion Nivel_Impresion_Sub is a separate column
        ''' and is not touched by this setter.
        ''' </summary>
        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Nivel_ImpresionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tipo_Agrupacion_General. DBNull gives StrongTypingException naming this
        ''' column and table.
        ''' </summary>
        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Nivel_Impresion_Sub, a separate column from Nivel_Impresion.
        ''' </summary>
        Public Property Nivel_Impresion_Sub() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Nivel_Impresion_SubColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion_Sub' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Nivel_Impresion_SubColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tipo_Agrupacion_General_Sub, a separate column from
        ''' Tipo_Agrupacion_General.
        ''' </summary>
        Public Property Tipo_Agrupacion_General_Sub() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Tipo_Agrupacion_General_SubColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General_Sub' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Tipo_Agrupacion_General_SubColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Ruta_Grafico. The value is returned as stored, with no path resolution.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Ruta_GraficoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Abreviada. DBNull throws, so an absent short text cannot be
        ''' read as Nothing here.
        ''' </summary>
        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Graf_Lin_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Graf_Lin_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of the second graphic text line.
        ''' </summary>
        Public Property Descripcion_Graf_Lin_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Graf_Lin_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Graf_Lin_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of the third graphic text line.
        ''' </summary>
        Public Property Descripcion_Graf_Lin_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Graf_Lin_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Graf_Lin_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Converted to Integer with CType, which under Option Strict Off follows VB rules: a
        ''' stored Decimal 2.5 would come back as 2 because of banker's rounding. DBNull still
        ''' becomes StrongTypingException.
        ''' </summary>
        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Color_FondoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read of Color_Letra, converted with the same CType rules as Color_Fondo.
        ''' </summary>
        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Color_LetraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Ticket. Each output text (ticket, display, kitchen) lives in
        ''' its own column.
        ''' </summary>
        Public Property Descripcion_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ticket' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_TicketColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Display.
        ''' </summary>
        Public Property Descripcion_Display() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_DisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Display' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_DisplayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Cocina.
        ''' </summary>
        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_CocinaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Cod_Iva_Venta. It is a separate column from Iva and from
        ''' RegimenIvaForzado.
        ''' </summary>
        Public Property Cod_Iva_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cod_Iva_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva_Venta' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cod_Iva_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Impresoras_Aux, returned as stored with no splitting or parsing.
        ''' </summary>
        Public Property Impresoras_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Impresoras_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresoras_Aux' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Impresoras_AuxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read via CType. Under VB rules a stored non-Boolean number would convert as
        ''' non-zero to True and 0 to False. DBNull still throws StrongTypingException.
        ''' </summary>
        Public Property Vendible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.VendibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendible' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.VendibleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Es_Articulo_Vendible_TPV, independent of Vendible.
        ''' </summary>
        Public Property Es_Articulo_Vendible_TPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Es_Articulo_Vendible_TPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Articulo_Vendible_TPV' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Es_Articulo_Vendible_TPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as Boolean despite its name, so it returns a flag, not a description text.
        ''' </summary>
        Public Property Descripcion_Libre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_LibreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Libre' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_LibreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Confimacion_Precio, with the column name spelled as shown.
        ''' </summary>
        Public Property Confimacion_Precio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Confimacion_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Confimacion_Precio' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Confimacion_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of No_Imprimir_Ticket_Si_Valor_Cero.
        ''' </summary>
        Public Property No_Imprimir_Ticket_Si_Valor_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.No_Imprimir_Ticket_Si_Valor_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Imprimir_Ticket_Si_Valor_Cero' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.No_Imprimir_Ticket_Si_Valor_CeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of No_Avisar_Si_Precio_O_Unid_Cero.
        ''' </summary>
        Public Property No_Avisar_Si_Precio_O_Unid_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.No_Avisar_Si_Precio_O_Unid_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Avisar_Si_Precio_O_Unid_Cero' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.No_Avisar_Si_Precio_O_Unid_CeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Avisar_Modif_Precio_Peso.
        ''' </summary>
        Public Property Avisar_Modif_Precio_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Avisar_Modif_Precio_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avisar_Modif_Precio_Peso' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Avisar_Modif_Precio_PesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of PVP1. Decimal arithmetic on these prices stays exact, for example 1.10 +
        ''' 2.20 = 3.30 with no binary rounding.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not round or validate ranges. Any Decimal, negative or zero
                ' included, is stored as given.
                Me(Me.tableTpv_ArticulosPerfil.PVP1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of PVP2.
        ''' </summary>
        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of PVP3.
        ''' </summary>
        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of PVP4.
        ''' </summary>
        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of PVP5. There are exactly five numbered PVP columns.
        ''' </summary>
        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of the slot 1 proportion description. Slot 1 has no flag, quantity, price or
        ''' PLU of its own.
        ''' </summary>
        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 2. This getter does not check the slot's other columns,
        ''' so they can still be DBNull.
        ''' </summary>
        Public Property Activar_Proporcion_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 3.
        ''' </summary>
        Public Property Activar_Proporcion_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 4.
        ''' </summary>
        Public Property Activar_Proporcion_4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 5.
        ''' </summary>
        Public Property Activar_Proporcion_5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 6.
        ''' </summary>
        Public Property Activar_Proporcion_6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 7.
        ''' </summary>
        Public Property Activar_Proporcion_7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 8.
        ''' </summary>
        Public Property Activar_Proporcion_8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for proportion slot 9, the highest numbered slot.
        ''' </summary>
        Public Property Activar_Proporcion_9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 2. No relation to the slot's flag is enforced here.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 3.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 4.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 5.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 6.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 7.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 8.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity for proportion slot 9.
        ''' </summary>
        Public Property Cantidad_Descontar_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cantidad_Descontar_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 2.
        ''' </summary>
        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 3.
        ''' </summary>
        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 4.
        ''' </summary>
        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 5.
        ''' </summary>
        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 6.
        ''' </summary>
        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 7.
        ''' </summary>
        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 8.
        ''' </summary>
        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' String description for proportion slot 9.
        ''' </summary>
        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 2. The name is the price level followed by the slot number, so
        ''' PVP3_Proporcion_5 is price level 3 of slot 5.
        ''' </summary>
        Public Property PVP1_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 3.
        ''' </summary>
        Public Property PVP1_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 4.
        ''' </summary>
        Public Property PVP1_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 5.
        ''' </summary>
        Public Property PVP1_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 6.
        ''' </summary>
        Public Property PVP1_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 7.
        ''' </summary>
        Public Property PVP1_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 8.
        ''' </summary>
        Public Property PVP1_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 price of slot 9.
        ''' </summary>
        Public Property PVP1_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP1_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 2. Each level and slot pair is its own column, so setting one leaves
        ''' the others unchanged.
        ''' </summary>
        Public Property PVP2_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 3.
        ''' </summary>
        Public Property PVP2_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 4.
        ''' </summary>
        Public Property PVP2_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 5.
        ''' </summary>
        Public Property PVP2_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 6.
        ''' </summary>
        Public Property PVP2_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 7.
        ''' </summary>
        Public Property PVP2_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 8.
        ''' </summary>
        Public Property PVP2_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 price of slot 9.
        ''' </summary>
        Public Property PVP2_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP2_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 2.
        ''' </summary>
        Public Property PVP3_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 3.
        ''' </summary>
        Public Property PVP3_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 4.
        ''' </summary>
        Public Property PVP3_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 5.
        ''' </summary>
        Public Property PVP3_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 6.
        ''' </summary>
        Public Property PVP3_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 7.
        ''' </summary>
        Public Property PVP3_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 8.
        ''' </summary>
        Public Property PVP3_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 price of slot 9.
        ''' </summary>
        Public Property PVP3_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP3_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 2.
        ''' </summary>
        Public Property PVP4_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 3.
        ''' </summary>
        Public Property PVP4_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 4.
        ''' </summary>
        Public Property PVP4_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 5.
        ''' </summary>
        Public Property PVP4_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 6.
        ''' </summary>
        Public Property PVP4_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 7.
        ''' </summary>
        Public Property PVP4_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 8.
        ''' </summary>
        Public Property PVP4_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 price of slot 9.
        ''' </summary>
        Public Property PVP4_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP4_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 2.
        ''' </summary>
        Public Property PVP5_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 3.
        ''' </summary>
        Public Property PVP5_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 4.
        ''' </summary>
        Public Property PVP5_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 5.
        ''' </summary>
        Public Property PVP5_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 6.
        ''' </summary>
        Public Property PVP5_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 7.
        ''' </summary>
        Public Property PVP5_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 8.
        ''' </summary>
        Public Property PVP5_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 price of slot 9, the last of the 40 level and slot price columns.
        ''' </summary>
        Public Property PVP5_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PVP5_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 2. It is kept as Decimal like Cod_Articulo, so a code compares
        ''' numerically: 0012 and 12 are the same value.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 3.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 4.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 5.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 6.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_6' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 7.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_7' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 8.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_8' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for slot 9.
        ''' </summary>
        Public Property PLU_Descontar_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_9' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PLU_Descontar_Proporcion_9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code of the comment profile. No lookup happens here, only the stored number is
        ''' returned.
        ''' </summary>
        Public Property Cod_Perfil_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Cod_Perfil_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Perfil_Comentario' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Cod_Perfil_ComentarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Activar_Coment_Auto, stored independently of Cod_Perfil_Comentario.
        ''' </summary>
        Public Property Activar_Coment_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Coment_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Coment_Auto' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Coment_AutoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Combinable. The combined-price columns below are stored whether or not
        ''' this is True.
        ''' </summary>
        Public Property Combinable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CombinableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combinable' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CombinableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Combinado.
        ''' </summary>
        Public Property Descripcion_Combinado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Descripcion_CombinadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Combinado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Descripcion_CombinadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Base combined price 1, Decimal. Base prices 2 to 5 are separate columns.
        ''' </summary>
        Public Property Precio_Base_Combinado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Base combined price 2.
        ''' </summary>
        Public Property Precio_Base_Combinado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Base combined price 3.
        ''' </summary>
        Public Property Precio_Base_Combinado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Base combined price 4.
        ''' </summary>
        Public Property Precio_Base_Combinado_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Base combined price 5.
        ''' </summary>
        Public Property Precio_Base_Combinado_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Base_Combinado_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Auxiliary combined price 1, a separate column from base price 1.
        ''' </summary>
        Public Property Precio_Aux_Combinado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Auxiliary combined price 2.
        ''' </summary>
        Public Property Precio_Aux_Combinado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Auxiliary combined price 3.
        ''' </summary>
        Public Property Precio_Aux_Combinado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Auxiliary combined price 4.
        ''' </summary>
        Public Property Precio_Aux_Combinado_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Auxiliary combined price 5.
        ''' </summary>
        Public Property Precio_Aux_Combinado_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Aux_Combinado_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Activar_Siempre_Combinado.
        ''' </summary>
        Public Property Activar_Siempre_Combinado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Siempre_CombinadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Siempre_Combinado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Siempre_CombinadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Decimal, not Boolean, so any numeric value is returned unchanged.
        ''' </summary>
        Public Property Obligatoriedad_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Obligatoriedad_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatoriedad_Combinado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Obligatoriedad_CombinadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tipo_Asociacion_Combinado. The stored number is returned without being
        ''' mapped to any enumeration.
        ''' </summary>
        Public Property Tipo_Asociacion_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Tipo_Asociacion_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Asociacion_Combinado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Tipo_Asociacion_CombinadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal department code for the combined association.
        ''' </summary>
        Public Property Depto_Asoc_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Depto_Asoc_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depto_Asoc_Combinado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Depto_Asoc_CombinadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Maxipantalla_Asoc_Combinado.
        ''' </summary>
        Public Property Maxipantalla_Asoc_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Maxipantalla_Asoc_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maxipantalla_Asoc_Combinado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Maxipantalla_Asoc_CombinadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Articulo_Con_Puntos. The point amounts below are stored regardless of
        ''' it.
        ''' </summary>
        Public Property Articulo_Con_Puntos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Articulo_Con_PuntosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Con_Puntos' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Articulo_Con_PuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Puntos_Extras.
        ''' </summary>
        Public Property Puntos_Extras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Puntos_ExtrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Extras' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Puntos_ExtrasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Puntos_Por_Cada_X_Importe. No division or rate calculation happens here,
        ''' only the stored value is returned.
        ''' </summary>
        Public Property Puntos_Por_Cada_X_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Puntos_Por_Cada_X_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Por_Cada_X_Importe' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Puntos_Por_Cada_X_ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Puntos_Regalar_Y_Puntos.
        ''' </summary>
        Public Property Puntos_Regalar_Y_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Puntos_Regalar_Y_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalar_Y_Puntos' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Puntos_Regalar_Y_PuntosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Articulo_Regalo.
        ''' </summary>
        Public Property Articulo_Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Articulo_RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Regalo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Articulo_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Puntos_Necesarios_Art_Regalo.
        ''' </summary>
        Public Property Puntos_Necesarios_Art_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Puntos_Necesarios_Art_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Necesarios_Art_Regalo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Puntos_Necesarios_Art_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Precio_Modificable.
        ''' </summary>
        Public Property Precio_Modificable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_ModificableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Modificable' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_ModificableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Iva, a separate column from Cod_Iva_Venta.
        ''' </summary>
        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Es_Peso.
        ''' </summary>
        Public Property Es_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Es_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Peso' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Es_PesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of PMC.
        ''' </summary>
        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.PMCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of UPC.
        ''' </summary>
        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.UPCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal association code for menus.
        ''' </summary>
        Public Property CodigoAsocMenu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CodigoAsocMenuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocMenu' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CodigoAsocMenuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal association code for fast food. The z-prefixed fast-food prices have no typed
        ''' property on this row.
        ''' </summary>
        Public Property CodigoAsocFastFood() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CodigoAsocFastFoodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocFastFood' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CodigoAsocFastFoodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Articulo_Dos_Por_Uno.
        ''' </summary>
        Public Property Articulo_Dos_Por_Uno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Articulo_Dos_Por_UnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Dos_Por_Uno' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Articulo_Dos_Por_UnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of SDO_Por_Cada_Unidad.
        ''' </summary>
        Public Property SDO_Por_Cada_Unidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Por_Cada_UnidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Por_Cada_Unidad' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Por_Cada_UnidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of SDO_Aplicar_x_Unidades.
        ''' </summary>
        Public Property SDO_Aplicar_x_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Aplicar_x_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Aplicar_x_Unidades' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Aplicar_x_UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of SDO_Tipo_Aplicar.
        ''' </summary>
        Public Property SDO_Tipo_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Tipo_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Tipo_Aplicar' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Tipo_AplicarColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU for SDO_Plu_Aplicar.
        ''' </summary>
        Public Property SDO_Plu_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Plu_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Plu_Aplicar' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Plu_AplicarColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal department for SDO_Depar_Aplicar.
        ''' </summary>
        Public Property SDO_Depar_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Depar_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Depar_Aplicar' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Depar_AplicarColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of SDO_Tipo_Precio_Aplicar.
        ''' </summary>
        Public Property SDO_Tipo_Precio_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Tipo_Precio_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Tipo_Precio_Aplicar' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Tipo_Precio_AplicarColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of SDO_Desc_Texto_Oferta, the one text column of the SDO_ group.
        ''' </summary>
        Public Property SDO_Desc_Texto_Oferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.SDO_Desc_Texto_OfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Desc_Texto_Oferta' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.SDO_Desc_Texto_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Activar_Coste_Manual_En_Ventas.
        ''' </summary>
        Public Property Activar_Coste_Manual_En_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Activar_Coste_Manual_En_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Coste_Manual_En_Ventas' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Activar_Coste_Manual_En_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Coste_Manual, stored independently of the flag above.
        ''' </summary>
        Public Property Coste_Manual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Coste_ManualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste_Manual' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Coste_ManualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Converted to Date with CType. DBNull, meaning no start date, throws
        ''' StrongTypingException, so read the column with the untyped row(column) when it may be
        ''' empty.
        ''' </summary>
        Public Property Fecha_Inicial_Oferta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Fecha_Inicial_OfertaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial_Oferta' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the full Date value, time of day included. Nothing here truncates it to
                ' midnight.
                Me(Me.tableTpv_ArticulosPerfil.Fecha_Inicial_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date read of Fecha_Final_Oferta. No ordering against Fecha_Inicial_Oferta is enforced by
        ''' this row.
        ''' </summary>
        Public Property Fecha_Final_Oferta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Fecha_Final_OfertaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Oferta' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Fecha_Final_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tipo_Oferta_Activa. The stored number is returned without being mapped
        ''' to any of the offer column groups.
        ''' </summary>
        Public Property Tipo_Oferta_Activa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Tipo_Oferta_ActivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta_Activa' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Tipo_Oferta_ActivaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta1_Precio.
        ''' </summary>
        Public Property Oferta1_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta1_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_Precio' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta1_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta1_Dto.
        ''' </summary>
        Public Property Oferta1_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta1_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_Dto' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta1_DtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta2_Cada_x_Uds.
        ''' </summary>
        Public Property Oferta2_Cada_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta2_Cada_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Cada_x_Uds' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta2_Cada_x_UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta2_x_Uds_Regalo.
        ''' </summary>
        Public Property Oferta2_x_Uds_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta2_x_Uds_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_x_Uds_Regalo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta2_x_Uds_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal PLU of the offer 2 gift.
        ''' </summary>
        Public Property Oferta2_Plu_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta2_Plu_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Plu_Regalo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta2_Plu_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String description of the offer 2 gift.
        ''' </summary>
        Public Property Oferta2_Descrip_Regalo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta2_Descrip_RegaloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Descrip_Regalo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta2_Descrip_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta3_Primeras_x_Uds.
        ''' </summary>
        Public Property Oferta3_Primeras_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta3_Primeras_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Primeras_x_Uds' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta3_Primeras_x_UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal price-type selector for the first units of offer 3.
        ''' </summary>
        Public Property Oferta3_TipoPrecio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta3_TipoPrecio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_TipoPrecio_Primeras' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta3_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta3_Precio_Primeras.
        ''' </summary>
        Public Property Oferta3_Precio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta3_Precio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Precio_Primeras' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta3_Precio_PrimerasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta3_Siguientes_x_Uds.
        ''' </summary>
        Public Property Oferta3_Siguientes_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta3_Siguientes_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Siguientes_x_Uds' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta3_Siguientes_x_UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta3_Precio_Siguientes.
        ''' </summary>
        Public Property Oferta3_Precio_Siguientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta3_Precio_SiguientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Precio_Siguientes' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta3_Precio_SiguientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta4_Cada_x_Uds.
        ''' </summary>
        Public Property Oferta4_Cada_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta4_Cada_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta4_Cada_x_Uds' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta4_Cada_x_UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Oferta4_Precio.
        ''' </summary>
        Public Property Oferta4_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta4_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta4_Precio' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta4_PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tara.
        ''' </summary>
        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.TaraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Entrada.
        ''' </summary>
        Public Property Entrada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.EntradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.EntradaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal association code for treatments.
        ''' </summary>
        Public Property CodigoAsocTratamiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CodigoAsocTratamientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocTratamiento' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CodigoAsocTratamientoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Decimal, so a product-or-service choice comes back as a number, not as a flag.
        ''' </summary>
        Public Property Producto_Servicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Producto_ServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Producto_Servicio' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Producto_ServicioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of Aplicar_Precio_PorTyc.
        ''' </summary>
        Public Property Aplicar_Precio_PorTyc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Aplicar_Precio_PorTycColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Precio_PorTyc' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Aplicar_Precio_PorTycColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal price for Rebajas pair 1. ConRebajas has no typed property here.
        ''' </summary>
        Public Property Precio_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount for Rebajas pair 1.
        ''' </summary>
        Public Property Dto_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal price for Rebajas pair 2.
        ''' </summary>
        Public Property Precio_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Rebajas_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount for Rebajas pair 2.
        ''' </summary>
        Public Property Dto_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto_Rebajas_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal price for Rebajas pair 3.
        ''' </summary>
        Public Property Precio_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Precio_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Precio_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount for Rebajas pair 3.
        ''' </summary>
        Public Property Dto_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Lower unit bound of offer 5 tier 1. No check against the upper bound is made here, so
        ''' from 10 with to 5 is stored as given.
        ''' </summary>
        Public Property Oferta5_Desde_x_Uds_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Upper unit bound of offer 5 tier 1.
        ''' </summary>
        Public Property Oferta5_Hasta_x_Uds_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Price of offer 5 tier 1.
        ''' </summary>
        Public Property Oferta5_Precio_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Discount of offer 5 tier 1.
        ''' </summary>
        Public Property Oferta5_Descuento_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Lower unit bound of offer 5 tier 2. Tiers are separate columns, so overlapping ranges
        ''' are not detected here.
        ''' </summary>
        Public Property Oferta5_Desde_x_Uds_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Upper unit bound of offer 5 tier 2.
        ''' </summary>
        Public Property Oferta5_Hasta_x_Uds_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Price of offer 5 tier 2.
        ''' </summary>
        Public Property Oferta5_Precio_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Discount of offer 5 tier 2.
        ''' </summary>
        Public Property Oferta5_Descuento_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Lower unit bound of offer 5 tier 3.
        ''' </summary>
        Public Property Oferta5_Desde_x_Uds_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Upper unit bound of offer 5 tier 3.
        ''' </summary>
        Public Property Oferta5_Hasta_x_Uds_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Price of offer 5 tier 3.
        ''' </summary>
        Public Property Oferta5_Precio_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Discount of offer 5 tier 3.
        ''' </summary>
        Public Property Oferta5_Descuento_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Lower unit bound of offer 5 tier 4, the last tier.
        ''' </summary>
        Public Property Oferta5_Desde_x_Uds_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Desde_x_Uds_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Upper unit bound of offer 5 tier 4.
        ''' </summary>
        Public Property Oferta5_Hasta_x_Uds_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Hasta_x_Uds_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Price of offer 5 tier 4.
        ''' </summary>
        Public Property Oferta5_Precio_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Precio_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Discount of offer 5 tier 4.
        ''' </summary>
        Public Property Oferta5_Descuento_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta5_Descuento_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal association code for suggestions.
        ''' </summary>
        Public Property CodigoAsocSugerencias() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CodigoAsocSugerenciasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocSugerencias' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CodigoAsocSugerenciasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tamanyo_Plus. Tamanyo_Plus_Sub has no typed property on this row.
        ''' </summary>
        Public Property Tamanyo_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Tamanyo_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_Plus' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Tamanyo_PlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal association code for packs.
        ''' </summary>
        Public Property CodigoAsocPack() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CodigoAsocPackColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocPack' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CodigoAsocPackColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Prefijo_Texto_Oferta.
        ''' </summary>
        Public Property Prefijo_Texto_Oferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Prefijo_Texto_OfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefijo_Texto_Oferta' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Prefijo_Texto_OfertaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal association code for the supplement profile.
        ''' </summary>
        Public Property CodigoAsocPerfilSuplementos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.CodigoAsocPerfilSuplementosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocPerfilSuplementos' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.CodigoAsocPerfilSuplementosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount 1 of 5.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount 2 of 5.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount 3 of 5.
        ''' </summary>
        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount 4 of 5.
        ''' </summary>
        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal discount 5 of 5.
        ''' </summary>
        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Dto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of AplicarDtosDelArticuloEn_Proporciones.
        ''' </summary>
        Public Property AplicarDtosDelArticuloEn_Proporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_ProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Proporciones' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_ProporcionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of AplicarDtosDelArticuloEn_Combinados.
        ''' </summary>
        Public Property AplicarDtosDelArticuloEn_Combinados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_CombinadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Combinados' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_CombinadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal department of the offer 2 gift, stored next to its PLU and description.
        ''' </summary>
        Public Property Oferta2_Dep_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta2_Dep_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Dep_Regalo' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta2_Dep_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of NO_VenderComoInvitacion.
        ''' </summary>
        Public Property NO_VenderComoInvitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.NO_VenderComoInvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_VenderComoInvitacion' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.NO_VenderComoInvitacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal price-type selector for offer 2, a separate column from the offer 3 selector.
        ''' </summary>
        Public Property Oferta2_TipoPrecio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.Oferta2_TipoPrecio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_TipoPrecio_Primeras' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.Oferta2_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read with the same CType rules as the colour columns. DBNull becomes
        ''' StrongTypingException.
        ''' </summary>
        Public Property RegimenIvaForzado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.RegimenIvaForzadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegimenIvaForzado' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.RegimenIvaForzadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the unsuffixed Fastfood column. AplicarDtosDelArticuloEn_Fastfood1 is a different
        ''' column with no typed property on this row.
        ''' </summary>
        Public Property AplicarDtosDelArticuloEn_Fastfood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_FastfoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Fastfood' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_FastfoodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the unsuffixed Tratamientos column, not AplicarDtosDelArticuloEn_Tratamientos1.
        ''' </summary>
        Public Property AplicarDtosDelArticuloEn_Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Tratamientos' in table 'Tpv_ArticulosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosPerfil.AplicarDtosDelArticuloEn_TratamientosColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for the article-per-profile row events. They pair the typed row with the
    ''' DataRowAction captured when the event was raised.
    ''' </summary>
    Public Class Tpv_ArticulosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ArticulosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values once and never changes them, so handlers see the row and action as
        ''' they were at raise time.
        ''' </summary>
        Public Sub New(ByVal row As Tpv_ArticulosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object the table holds, not a copy. Changes made through it affect the
        ''' table.
        ''' </summary>
        Public ReadOnly Property Row() As Tpv_ArticulosPerfilRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' For example Add when the row was added through Rows.Add, or Change when a value was
        ''' edited.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Tpv_DepartamentosAsociadosPerfilDataTable

        ''' <summary>
        ''' Sets TableName first so DsPerfilesTpv.InitVars can find this table by name, then builds
        ''' its columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_DepartamentosAsociadosPerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies another table's name and identity settings without columns or rows. It
        ''' dereferences table.DataSet for the comparisons, so the source table must belong to a
        ''' DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared as culture-name strings, so the Locale is copied only when the source
            ' really uses another culture than its DataSet.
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
        ''' Column handle for Perfil in this table, a different DataColumn object from the article
        ''' table's Perfil.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Column handle for LineaDepar.
        ''' </summary>
        Public ReadOnly Property LineaDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaDepar
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Linea.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Posicion.
        ''' </summary>
        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Departamento.
        ''' </summary>
        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Column handle for SubDepartamento.
        ''' </summary>
        Public ReadOnly Property SubDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDepartamento
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Descripcion.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Descripcion_Abreviada.
        ''' </summary>
        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Ruta_Grafico.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Nivel_Impresion.
        ''' </summary>
        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Tipo_Agrupacion_General.
        ''' </summary>
        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Color_Fondo. The row reads its values as Integer.
        ''' </summary>
        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        ''' <summary>
        ''' Column handle for Color_Letra. The row reads its values as Integer.
        ''' </summary>
        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted are included until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts Rows(index) to the typed row. An out-of-range index throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_DepartamentosAsociadosPerfilRow
            Get
                Return CType(Me.Rows(index),Tpv_DepartamentosAsociadosPerfilRow)
            End Get
        End Property
    End Class

    Partial Public Class Tpv_DepartamentosAsociadosPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cast once when the row is built.
        ''' </summary>
        Private tableTpv_DepartamentosAsociadosPerfil As Tpv_DepartamentosAsociadosPerfilDataTable

        ''' <summary>
        ''' Rows are created only through the table's row builder, which attaches them to this table
        ''' before the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_DepartamentosAsociadosPerfil = CType(Me.Table,Tpv_DepartamentosAsociadosPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Decimal read of Perfil. DBNull makes CType throw InvalidCastException, which is rethrown
        ''' as StrongTypingException naming the column and this table.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of LineaDepar, a separate column from Linea.
        ''' </summary>
        Public Property LineaDepar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.LineaDeparColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaDepar' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.LineaDeparColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Linea.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Posicion.
        ''' </summary>
        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.PosicionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Departamento.
        ''' </summary>
        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.DepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of SubDepartamento. DBNull throws, so a department without a sub-department
        ''' cannot be read through this property.
        ''' </summary>
        Public Property SubDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.SubDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDepartamento' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.SubDepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion. DBNull throws instead of returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Abreviada.
        ''' </summary>
        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Ruta_Grafico.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Desc_Grafico_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Desc_Grafico_Lin1Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Desc_Grafico_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Desc_Grafico_Lin2Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Desc_Grafico_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Desc_Grafico_Lin3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Nivel_Impresion.
        ''' </summary>
        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Nivel_ImpresionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tipo_Agrupacion_General.
        ''' </summary>
        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read via CType under VB conversion rules. DBNull ends in StrongTypingException.
        ''' </summary>
        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Color_FondoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read of Color_Letra, converted the same way.
        ''' </summary>
        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_DepartamentosAsociadosPerfil.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Tpv_DepartamentosAsociadosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_DepartamentosAsociadosPerfil.Color_LetraColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for associated-department row events, holding the typed row and the
    ''' DataRowAction.
    ''' </summary>
    Public Class Tpv_DepartamentosAsociadosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_DepartamentosAsociadosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Both values are captured once and exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As Tpv_DepartamentosAsociadosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The live row from the table, not a copy.
        ''' </summary>
        Public ReadOnly Property Row() As Tpv_DepartamentosAsociadosPerfilRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction that caused the event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Departamentos_PerfilesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Departamentos_PerfilesRow)

        ''' <summary>
        ''' Column fields of Departamentos_Perfiles in the order InitClass adds them. ItemArray
        ''' positions 0 to 15 follow this order.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        ''' <summary>
        ''' Linea is the first column of the primary key, with Perfil second.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Private columnCod_Departamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3 As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        ''' <summary>
        ''' The only Boolean column of this table.
        ''' </summary>
        Private columnCon_Subdepartamentos As Global.System.Data.DataColumn

        Private columnTamanyo_Plus As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName to "Departamentos_Perfiles" before InitClass builds the sixteen columns,
        ''' the key and the not-null rules.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Departamentos_Perfiles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name and identity settings from another table, comparing against its DataSet, so
        ''' the source table must belong to one.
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
        ''' Perfil column handle, second part of the primary key.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Linea column handle, first part of the primary key.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Posicion column handle. Posicion may be DBNull, so check IsPosicionNull before reading
        ''' the row property.
        ''' </summary>
        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        ''' <summary>
        ''' Cod_Departamento column handle.
        ''' </summary>
        Public ReadOnly Property Cod_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento
            End Get
        End Property

        ''' <summary>
        ''' Descripcion column handle. Descripcion may be DBNull, so check IsDescripcionNull first.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Abreviada column handle.
        ''' </summary>
        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        ''' <summary>
        ''' Ruta_Grafico column handle.
        ''' </summary>
        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3
            End Get
        End Property

        ''' <summary>
        ''' Nivel_Impresion column handle.
        ''' </summary>
        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        ''' <summary>
        ''' Tipo_Agrupacion_General column handle.
        ''' </summary>
        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        ''' <summary>
        ''' Color_Fondo column handle, created with the Integer type.
        ''' </summary>
        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        ''' <summary>
        ''' Color_Letra column handle, created with the Integer type.
        ''' </summary>
        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

        ''' <summary>
        ''' Con_Subdepartamentos column handle, created with the Boolean type.
        ''' </summary>
        Public ReadOnly Property Con_SubdepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Subdepartamentos
            End Get
        End Property

        ''' <summary>
        ''' Tamanyo_Plus column handle, created with the Decimal type.
        ''' </summary>
        Public ReadOnly Property Tamanyo_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_Plus
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, so Deleted rows are counted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Cast of Rows(index) to the typed row. An out-of-range index throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Departamentos_PerfilesRow
            Get
                Return CType(Me.Rows(index),Departamentos_PerfilesRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised by the four OnRow overrides below, each after its untyped base
        ''' event.
        ''' </summary>
        Public Event Departamentos_PerfilesRowChanging As Departamentos_PerfilesRowChangeEventHandler

        Public Event Departamentos_PerfilesRowChanged As Departamentos_PerfilesRowChangeEventHandler

        Public Event Departamentos_PerfilesRowDeleting As Departamentos_PerfilesRowChangeEventHandler

        Public Event Departamentos_PerfilesRowDeleted As Departamentos_PerfilesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made with NewDepartamentos_PerfilesRow. Rows.Add throws if the row already
        ''' belongs to a table, if Linea or Perfil is DBNull, or if the (Linea, Perfil) pair already
        ''' exists.
        ''' </summary>
        Public Overloads Sub AddDepartamentos_PerfilesRow(ByVal row As Departamentos_PerfilesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The arguments map by position onto the columns in
        ''' InitClass order. For example (1, 3, 0, 10, "X", ...) sets Perfil 1, Linea 3, Posicion 0,
        ''' Cod_Departamento 10. A second call with Perfil 1 and Linea 3 throws ConstraintException
        ''' from the primary key.
        ''' </summary>
        Public Overloads Function AddDepartamentos_PerfilesRow(ByVal Perfil As Decimal, ByVal Linea As Decimal, ByVal Posicion As Decimal, ByVal Cod_Departamento As Decimal, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_Subdepartamentos As Boolean, ByVal Tamanyo_Plus As Decimal) As Departamentos_PerfilesRow
            Dim rowDepartamentos_PerfilesRow As Departamentos_PerfilesRow = CType(Me.NewRow,Departamentos_PerfilesRow)
            ' The array order must match the column order: Perfil first, Tamanyo_Plus sixteenth.
            ' Reordering the columns in InitClass would silently shift every value to another
            ' column.
            Dim columnValuesArray() As Object = New Object() {Perfil, Linea, Posicion, Cod_Departamento, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra, Con_Subdepartamentos, Tamanyo_Plus}
            ' Assigning ItemArray converts each value to its column type and throws
            ' ArgumentException if a value cannot be stored.
            rowDepartamentos_PerfilesRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with the Add action, and through
            ' the overrides the typed events too.
            Me.Rows.Add(rowDepartamentos_PerfilesRow)
            ' Returns the row now attached to the table, in the Added state until AcceptChanges or
            ' an adapter update.
            Return rowDepartamentos_PerfilesRow
        End Function

        ''' <summary>
        ''' Looks the row up by the primary key, whose column order is Linea then Perfil, so the
        ''' array is built in that order. FindByLineaPerfil(3, 1) finds Linea 3 with Perfil 1, and
        ''' swapping the arguments would search for Linea 1 with Perfil 3. It returns Nothing when
        ''' no row matches.
        ''' </summary>
        Public Function FindByLineaPerfil(ByVal Linea As Decimal, ByVal Perfil As Decimal) As Departamentos_PerfilesRow
            Return CType(Me.Rows.Find(New Object() {Linea, Perfil}),Departamentos_PerfilesRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema without rows into a new instance from CreateInstance.
        ''' InitVars then binds that copy's column fields to the columns it actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Departamentos_PerfilesDataTable = CType(MyBase.Clone,Departamentos_PerfilesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone create this typed table instead of a plain DataTable,
        ''' so the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Departamentos_PerfilesDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A name not present in Columns leaves its field
        ''' Nothing, and reading that column through the row properties then throws
        ''' ArgumentNullException from the indexer.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnDesc_Grafico_Lin1 = MyBase.Columns("Desc_Grafico_Lin1")
            Me.columnDesc_Grafico_Lin2 = MyBase.Columns("Desc_Grafico_Lin2")
            Me.columnDesc_Grafico_Lin3 = MyBase.Columns("Desc_Grafico_Lin3")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
            Me.columnCon_Subdepartamentos = MyBase.Columns("Con_Subdepartamentos")
            Me.columnTamanyo_Plus = MyBase.Columns("Tamanyo_Plus")
        End Sub

        ''' <summary>
        ''' Creates the sixteen columns in the order the Add helper relies on, then adds the primary
        ''' key and the not-null rules.
        ''' </summary>
        Private Sub InitClass()
            ' No expression, and mapped as an XML element, so Perfil is stored data written as
            ' <Perfil> and not computed.
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDesc_Grafico_Lin1 = New Global.System.Data.DataColumn("Desc_Grafico_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1)
            Me.columnDesc_Grafico_Lin2 = New Global.System.Data.DataColumn("Desc_Grafico_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2)
            Me.columnDesc_Grafico_Lin3 = New Global.System.Data.DataColumn("Desc_Grafico_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            ' Integer type. The row's Color_Fondo getter converts to Integer, matching this
            ' column.
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            ' Boolean type, the only Boolean column, read by Con_Subdepartamentos.
            Me.columnCon_Subdepartamentos = New Global.System.Data.DataColumn("Con_Subdepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_Subdepartamentos)
            Me.columnTamanyo_Plus = New Global.System.Data.DataColumn("Tamanyo_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_Plus)
            ' True as the third argument makes this constraint the table's primary key, on Linea
            ' then Perfil. Rows.Find depends on it, and every add or edit with a duplicate pair
            ' throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnPerfil}, true))
            ' Linea and Perfil must hold values. A row added with either left as DBNull throws
            ' NoNullAllowedException.
            Me.columnLinea.AllowDBNull = false
            Me.columnPerfil.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row holding column defaults. Linea and Perfil must be set before it
        ''' is added, or the add fails on the not-null rule.
        ''' </summary>
        Public Function NewDepartamentos_PerfilesRow() As Departamentos_PerfilesRow
            Return CType(Me.NewRow,Departamentos_PerfilesRow)
        End Function

        ''' <summary>
        ''' Every row the table creates is built here, so the casts in Item, Find and the events
        ''' always succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Departamentos_PerfilesRow(builder)
        End Function

        ''' <summary>
        ''' Lets row arrays returned by the table be cast to Departamentos_PerfilesRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Departamentos_PerfilesRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed Departamentos_PerfilesRowChanged with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Departamentos_PerfilesRowChanged(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base event first, then the typed changing event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Departamentos_PerfilesRowChanging(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event, raised after the base event with the row already marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Departamentos_PerfilesRowDeleted(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event, raised while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Departamentos_PerfilesRowDeleting(Me, New Departamentos_PerfilesRowChangeEvent(CType(e.Row,Departamentos_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so an
        ''' adapter Update sends no DELETE for it. Use row.Delete() when the database row must be
        ''' removed.
        ''' </summary>
        Public Sub RemoveDepartamentos_PerfilesRow(ByVal row As Departamentos_PerfilesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Departamentos_PerfilesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cast once at construction.
        ''' </summary>
        Private tableDepartamentos_Perfiles As Departamentos_PerfilesDataTable

        ''' <summary>
        ''' Created only by the table's row builder, which attaches the row before the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentos_Perfiles = CType(Me.Table,Departamentos_PerfilesDataTable)
        End Sub

        ''' <summary>
        ''' Decimal read of Perfil. Rows in the table always hold a value because of the not-null
        ''' rule, but a detached new row that was never assigned still throws StrongTypingException
        ''' here.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Linea. As for Perfil, only a detached, unassigned row can hold DBNull.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Posicion. DBNull throws, so call IsPosicionNull first when the value may
        ''' be empty.
        ''' </summary>
        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.PosicionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Cod_Departamento.
        ''' </summary>
        Public Property Cod_Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Cod_DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Cod_DepartamentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion. DBNull throws, so call IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Descripcion_Abreviada.
        ''' </summary>
        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read of Ruta_Grafico.
        ''' </summary>
        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Desc_Grafico_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Desc_Grafico_Lin1Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Desc_Grafico_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Desc_Grafico_Lin2Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Desc_Grafico_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Desc_Grafico_Lin3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Nivel_Impresion.
        ''' </summary>
        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Nivel_ImpresionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tipo_Agrupacion_General.
        ''' </summary>
        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read of an Integer column, so CType needs no conversion. DBNull still throws.
        ''' </summary>
        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Color_FondoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read of Color_Letra.
        ''' </summary>
        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Color_LetraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of the table's only Boolean column.
        ''' </summary>
        Public Property Con_Subdepartamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Con_SubdepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Subdepartamentos' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Con_SubdepartamentosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of Tamanyo_Plus.
        ''' </summary>
        Public Property Tamanyo_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Perfiles.Tamanyo_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_Plus' in table 'Departamentos_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Perfiles.Tamanyo_PlusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Posicion holds DBNull. If it returns True, reading row.Posicion throws
        ''' StrongTypingException, so callers branch on this first.
        ''' </summary>
        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos_Perfiles.PosicionColumn)
        End Function

        ''' <summary>
        ''' True when Descripcion holds DBNull. Check this before row.Descripcion, whose getter
        ''' throws instead of returning Nothing.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos_Perfiles.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event arguments for the Departamentos_Perfiles events, pairing the typed row with its
    ''' DataRowAction.
    ''' </summary>
    Public Class Departamentos_PerfilesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Departamentos_PerfilesRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Captures row and action once. Both are exposed read-only afterwards.
        ''' </summary>
        Public Sub New(ByVal row As Departamentos_PerfilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The live row held by the table.
        ''' </summary>
        Public ReadOnly Property Row() As Departamentos_PerfilesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction, for example Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace DsPerfilesTpvTableAdapters

    Partial Public Class Tpv_ArticulosPerfilTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Sends the table's pending changes through the adapter's Update: INSERT for Added rows,
        ''' UPDATE for Modified rows, DELETE for Deleted rows. Unchanged rows are skipped. It
        ''' returns the number of rows the database reported as affected.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataTable As DsPerfilesTpv.Tpv_ArticulosPerfilDataTable) As Integer
            ' The adapter's Update throws DBConcurrencyException when an UPDATE or DELETE affects
            ' no rows. Rows that succeeded before that point have already been accepted.
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Updates only the table named "Tpv_ArticulosPerfil" inside the given set. If the set has
        ''' no such table or mapping, the adapter's Update throws InvalidOperationException.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataSet As DsPerfilesTpv) As Integer
            Return Me.Adapter.Update(dataSet, "Tpv_ArticulosPerfil")
        End Function

        ''' <summary>
        ''' Wraps the single row in a one-element array so it goes through the array overload of the
        ''' adapter's Update. An unchanged row sends nothing and returns 0.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Updates just the given rows, in array order. Each row's RowState decides whether an
        ''' INSERT, an UPDATE or a DELETE is sent.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace

