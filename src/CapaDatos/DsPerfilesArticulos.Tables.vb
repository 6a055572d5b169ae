Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilesArticulos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilesArticulos

    Private tableArticulos_Perfil As Articulos_PerfilDataTable

    Private tableDepartamentos_Perfiles As Departamentos_PerfilesDataTable

    Private tablePerfiles_Terminal As Perfiles_TerminalDataTable

    Private tableDepartamentosAsociados_Perfiles As DepartamentosAsociados_PerfilesDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articulos_Perfil() As Articulos_PerfilDataTable
        Get
            Return Me.tableArticulos_Perfil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Departamentos_Perfiles() As Departamentos_PerfilesDataTable
        Get
            Return Me.tableDepartamentos_Perfiles
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perfiles_Terminal() As Perfiles_TerminalDataTable
        Get
            Return Me.tablePerfiles_Terminal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DepartamentosAsociados_Perfiles() As DepartamentosAsociados_PerfilesDataTable
        Get
            Return Me.tableDepartamentosAsociados_Perfiles
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPerfilesArticulos = CType(MyBase.Clone,DsPerfilesArticulos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticulos_Perfil = CType(MyBase.Tables("Articulos_Perfil"),Articulos_PerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Perfil) Is Nothing) Then
                Me.tableArticulos_Perfil.InitVars
            End If
        End If
        Me.tableDepartamentos_Perfiles = CType(MyBase.Tables("Departamentos_Perfiles"),Departamentos_PerfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentos_Perfiles) Is Nothing) Then
                Me.tableDepartamentos_Perfiles.InitVars
            End If
        End If
        Me.tablePerfiles_Terminal = CType(MyBase.Tables("Perfiles_Terminal"),Perfiles_TerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfiles_Terminal) Is Nothing) Then
                Me.tablePerfiles_Terminal.InitVars
            End If
        End If
        Me.tableDepartamentosAsociados_Perfiles = CType(MyBase.Tables("DepartamentosAsociados_Perfiles"),DepartamentosAsociados_PerfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentosAsociados_Perfiles) Is Nothing) Then
                Me.tableDepartamentosAsociados_Perfiles.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilesArticulos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilesArticulos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulos_Perfil = New Articulos_PerfilDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Perfil)
        Me.tableDepartamentos_Perfiles = New Departamentos_PerfilesDataTable()
        MyBase.Tables.Add(Me.tableDepartamentos_Perfiles)
        Me.tablePerfiles_Terminal = New Perfiles_TerminalDataTable()
        MyBase.Tables.Add(Me.tablePerfiles_Terminal)
        Me.tableDepartamentosAsociados_Perfiles = New DepartamentosAsociados_PerfilesDataTable()
        MyBase.Tables.Add(Me.tableDepartamentosAsociados_Perfiles)
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_Departamentos_Perfiles_Perfiles_Terminal", New Global.System.Data.DataColumn() {Me.tablePerfiles_Terminal.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableDepartamentos_Perfiles.PerfilColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_Articulos_Perfil_Perfiles_Terminal", New Global.System.Data.DataColumn() {Me.tablePerfiles_Terminal.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableArticulos_Perfil.PerfilColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_DepartamentosAsociados_Perfiles_Departamentos_Perfiles", New Global.System.Data.DataColumn() {Me.tableDepartamentos_Perfiles.PerfilColumn, Me.tableDepartamentos_Perfiles.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDepartamentosAsociados_Perfiles.PerfilColumn, Me.tableDepartamentosAsociados_Perfiles.LineaDeparColumn}, false))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Articulos_PerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As Articulos_PerfilRowChangeEvent)

    Public Delegate Sub Departamentos_PerfilesRowChangeEventHandler(ByVal sender As Object, ByVal e As Departamentos_PerfilesRowChangeEvent)

    Public Delegate Sub Perfiles_TerminalRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfiles_TerminalRowChangeEvent)

    Public Delegate Sub DepartamentosAsociados_PerfilesRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartamentosAsociados_PerfilesRowChangeEvent)

    Partial Public Class Articulos_PerfilDataTable

        Public ReadOnly Property Posicion_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion_Pantalla
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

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

        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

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

        Public ReadOnly Property VendibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendible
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

        Public ReadOnly Property Es_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Peso
            End Get
        End Property

        Public ReadOnly Property ComisionableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisionable
            End Get
        End Property

        Public ReadOnly Property Articulo_Dos_Por_UnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Dos_Por_Uno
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

        Public ReadOnly Property Comision1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision1
            End Get
        End Property

        Public ReadOnly Property Comision2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision2
            End Get
        End Property

        Public ReadOnly Property Comision3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision3
            End Get
        End Property

        Public ReadOnly Property Comision4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision4
            End Get
        End Property

        Public ReadOnly Property Comision5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
            End Get
        End Property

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

        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property

        Public ReadOnly Property ArticuloModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloModificado
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Articulo_ConRebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_ConRebajas
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_PorTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_PorTyc
            End Get
        End Property

        Public ReadOnly Property Articulo_Visible_EnTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Visible_EnTpv
            End Get
        End Property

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

        Public ReadOnly Property CodigoAsocSugerenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocSugerencias
            End Get
        End Property

        Public ReadOnly Property Prefijo_Texto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefijo_Texto_Oferta
            End Get
        End Property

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

        Public Function NewArticulos_PerfilRow() As Articulos_PerfilRow
            Return CType(Me.NewRow,Articulos_PerfilRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articulos_PerfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articulos_PerfilRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articulos_PerfilRowChanged(Me, New Articulos_PerfilRowChangeEvent(CType(e.Row,Articulos_PerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articulos_PerfilRowChanging(Me, New Articulos_PerfilRowChangeEvent(CType(e.Row,Articulos_PerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articulos_PerfilRowDeleted(Me, New Articulos_PerfilRowChangeEvent(CType(e.Row,Articulos_PerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articulos_PerfilRowDeleting(Me, New Articulos_PerfilRowChangeEvent(CType(e.Row,Articulos_PerfilRow), e.Action))
        End Sub

        Public Sub RemoveArticulos_PerfilRow(ByVal row As Articulos_PerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Articulos_PerfilRow
        Inherits Global.System.Data.DataRow

        Private tableArticulos_Perfil As Articulos_PerfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos_Perfil = CType(Me.Table,Articulos_PerfilDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PerfilColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Posicion_Pantalla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Posicion_PantallaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion_Pantalla' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Posicion_PantallaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ticket' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_TicketColumn) = value
            End Set
        End Property

        Public Property Descripcion_Display() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_DisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Display' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_DisplayColumn) = value
            End Set
        End Property

        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_CocinaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Graf_Lin_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Graf_Lin_1Column) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Graf_Lin_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Graf_Lin_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Graf_Lin_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Graf_Lin_3Column) = value
            End Set
        End Property

        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Color_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Color_LetraColumn) = value
            End Set
        End Property

        Public Property Cod_Iva_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cod_Iva_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Iva_Venta' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cod_Iva_VentaColumn) = value
            End Set
        End Property

        Public Property Impresoras_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Impresoras_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresoras_Aux' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Impresoras_AuxColumn) = value
            End Set
        End Property

        Public Property Vendible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.VendibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendible' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.VendibleColumn) = value
            End Set
        End Property

        Public Property Descripcion_Libre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_LibreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Libre' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_LibreColumn) = value
            End Set
        End Property

        Public Property Confimacion_Precio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Confimacion_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Confimacion_Precio' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Confimacion_PrecioColumn) = value
            End Set
        End Property

        Public Property Es_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Es_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Peso' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Es_PesoColumn) = value
            End Set
        End Property

        Public Property Comisionable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.ComisionableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisionable' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.ComisionableColumn) = value
            End Set
        End Property

        Public Property Articulo_Dos_Por_Uno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Articulo_Dos_Por_UnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Dos_Por_Uno' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Articulo_Dos_Por_UnoColumn) = value
            End Set
        End Property

        Public Property No_Imprimir_Ticket_Si_Valor_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.No_Imprimir_Ticket_Si_Valor_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Imprimir_Ticket_Si_Valor_Cero' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.No_Imprimir_Ticket_Si_Valor_CeroColumn) = value
            End Set
        End Property

        Public Property No_Avisar_Si_Precio_O_Unid_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.No_Avisar_Si_Precio_O_Unid_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Avisar_Si_Precio_O_Unid_Cero' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.No_Avisar_Si_Precio_O_Unid_CeroColumn) = value
            End Set
        End Property

        Public Property Avisar_Modif_Precio_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Avisar_Modif_Precio_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avisar_Modif_Precio_Peso' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Avisar_Modif_Precio_PesoColumn) = value
            End Set
        End Property

        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5Column) = value
            End Set
        End Property

        Public Property Comision1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Comision1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Comision1Column) = value
            End Set
        End Property

        Public Property Comision2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Comision2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Comision2Column) = value
            End Set
        End Property

        Public Property Comision3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Comision3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Comision3Column) = value
            End Set
        End Property

        Public Property Comision4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Comision4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Comision4Column) = value
            End Set
        End Property

        Public Property Comision5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Comision5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Comision5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Proporcion_9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cantidad_Descontar_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP1_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP1_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP2_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP2_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP3_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP3_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP4_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP4_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PVP5_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PVP5_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_6' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_7' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_8' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_9' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.PLU_Descontar_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Cod_Perfil_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Cod_Perfil_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Perfil_Comentario' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Cod_Perfil_ComentarioColumn) = value
            End Set
        End Property

        Public Property Activar_Coment_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Coment_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Coment_Auto' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Coment_AutoColumn) = value
            End Set
        End Property

        Public Property Combinable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.CombinableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combinable' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.CombinableColumn) = value
            End Set
        End Property

        Public Property Descripcion_Combinado() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Descripcion_CombinadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Combinado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Descripcion_CombinadoColumn) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_1Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_2Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_3Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_4Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Base_Combinado_5Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_1Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_2Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_3Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_4Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Aux_Combinado_5Column) = value
            End Set
        End Property

        Public Property Activar_Siempre_Combinado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Siempre_CombinadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Siempre_Combinado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Siempre_CombinadoColumn) = value
            End Set
        End Property

        Public Property Obligatoriedad_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Obligatoriedad_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatoriedad_Combinado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Obligatoriedad_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Asociacion_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Tipo_Asociacion_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Asociacion_Combinado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Tipo_Asociacion_CombinadoColumn) = value
            End Set
        End Property

        Public Property Depto_Asoc_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Depto_Asoc_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depto_Asoc_Combinado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Depto_Asoc_CombinadoColumn) = value
            End Set
        End Property

        Public Property Maxipantalla_Asoc_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Maxipantalla_Asoc_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maxipantalla_Asoc_Combinado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Maxipantalla_Asoc_CombinadoColumn) = value
            End Set
        End Property

        Public Property Articulo_Con_Puntos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Articulo_Con_PuntosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Con_Puntos' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Articulo_Con_PuntosColumn) = value
            End Set
        End Property

        Public Property Puntos_Extras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Puntos_ExtrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Extras' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Puntos_ExtrasColumn) = value
            End Set
        End Property

        Public Property Puntos_Por_Cada_X_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Puntos_Por_Cada_X_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Por_Cada_X_Importe' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Puntos_Por_Cada_X_ImporteColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalar_Y_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Puntos_Regalar_Y_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalar_Y_Puntos' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Puntos_Regalar_Y_PuntosColumn) = value
            End Set
        End Property

        Public Property Articulo_Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Articulo_RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Regalo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Articulo_RegaloColumn) = value
            End Set
        End Property

        Public Property Puntos_Necesarios_Art_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Puntos_Necesarios_Art_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Necesarios_Art_Regalo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Puntos_Necesarios_Art_RegaloColumn) = value
            End Set
        End Property

        Public Property Precio_Modificable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_ModificableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Modificable' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_ModificableColumn) = value
            End Set
        End Property

        Public Property SDO_Por_Cada_Unidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Por_Cada_UnidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Por_Cada_Unidad' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Por_Cada_UnidadColumn) = value
            End Set
        End Property

        Public Property SDO_Aplicar_x_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Aplicar_x_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Aplicar_x_Unidades' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Aplicar_x_UnidadesColumn) = value
            End Set
        End Property

        Public Property SDO_Tipo_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Tipo_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Tipo_Aplicar' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Tipo_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Plu_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Plu_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Plu_Aplicar' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Plu_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Depar_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Depar_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Depar_Aplicar' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Depar_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Tipo_Precio_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Tipo_Precio_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Tipo_Precio_Aplicar' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Tipo_Precio_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Desc_Texto_Oferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.SDO_Desc_Texto_OfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Desc_Texto_Oferta' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.SDO_Desc_Texto_OfertaColumn) = value
            End Set
        End Property

        Public Property Activar_Coste_Manual_En_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Activar_Coste_Manual_En_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Coste_Manual_En_Ventas' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Activar_Coste_Manual_En_VentasColumn) = value
            End Set
        End Property

        Public Property Coste_Manual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Coste_ManualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste_Manual' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Coste_ManualColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicial_Oferta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Fecha_Inicial_OfertaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial_Oferta' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Fecha_Inicial_OfertaColumn) = value
            End Set
        End Property

        Public Property Fecha_Final_Oferta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Fecha_Final_OfertaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Oferta' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Fecha_Final_OfertaColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta_Activa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Tipo_Oferta_ActivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta_Activa' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Tipo_Oferta_ActivaColumn) = value
            End Set
        End Property

        Public Property Oferta1_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta1_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_Precio' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta1_PrecioColumn) = value
            End Set
        End Property

        Public Property Oferta1_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta1_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_Dto' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta1_DtoColumn) = value
            End Set
        End Property

        Public Property Oferta2_Cada_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta2_Cada_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Cada_x_Uds' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta2_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta2_x_Uds_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta2_x_Uds_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_x_Uds_Regalo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta2_x_Uds_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Plu_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta2_Plu_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Plu_Regalo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta2_Plu_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Descrip_Regalo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta2_Descrip_RegaloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Descrip_Regalo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta2_Descrip_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta3_Primeras_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta3_Primeras_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Primeras_x_Uds' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta3_Primeras_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_TipoPrecio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta3_TipoPrecio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_TipoPrecio_Primeras' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta3_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta3_Precio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Precio_Primeras' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta3_Precio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Siguientes_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta3_Siguientes_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Siguientes_x_Uds' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta3_Siguientes_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Siguientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta3_Precio_SiguientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Precio_Siguientes' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta3_Precio_SiguientesColumn) = value
            End Set
        End Property

        Public Property Oferta4_Cada_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta4_Cada_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta4_Cada_x_Uds' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta4_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta4_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta4_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta4_Precio' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta4_PrecioColumn) = value
            End Set
        End Property

        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.TaraColumn) = value
            End Set
        End Property

        Public Property ArticuloModificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.ArticuloModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticuloModificado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.ArticuloModificadoColumn) = value
            End Set
        End Property

        Public Property Precio_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Precio_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Precio_Rebajas_3Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto_Rebajas_3Column) = value
            End Set
        End Property

        Public Property Articulo_ConRebajas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Articulo_ConRebajasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_ConRebajas' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Articulo_ConRebajasColumn) = value
            End Set
        End Property

        Public Property Aplicar_Precio_PorTyc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Aplicar_Precio_PorTycColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Precio_PorTyc' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Aplicar_Precio_PorTycColumn) = value
            End Set
        End Property

        Public Property Articulo_Visible_EnTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Articulo_Visible_EnTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Visible_EnTpv' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Articulo_Visible_EnTpvColumn) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Precio_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Precio_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Descuento_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Descuento_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Precio_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Precio_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Descuento_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Descuento_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Precio_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Precio_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Descuento_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Descuento_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Desde_x_Uds_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Hasta_x_Uds_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Precio_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Precio_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta5_Descuento_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta5_Descuento_4Column) = value
            End Set
        End Property

        Public Property CodigoAsocSugerencias() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.CodigoAsocSugerenciasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocSugerencias' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.CodigoAsocSugerenciasColumn) = value
            End Set
        End Property

        Public Property Prefijo_Texto_Oferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Prefijo_Texto_OfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefijo_Texto_Oferta' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Prefijo_Texto_OfertaColumn) = value
            End Set
        End Property

        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto2Column) = value
            End Set
        End Property

        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto3Column) = value
            End Set
        End Property

        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto4Column) = value
            End Set
        End Property

        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Dto5Column) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Proporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.AplicarDtosDelArticuloEn_ProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Proporciones' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.AplicarDtosDelArticuloEn_ProporcionesColumn) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Combinados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.AplicarDtosDelArticuloEn_CombinadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Combinados' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.AplicarDtosDelArticuloEn_CombinadosColumn) = value
            End Set
        End Property

        Public Property Oferta2_Dep_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta2_Dep_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Dep_Regalo' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta2_Dep_RegaloColumn) = value
            End Set
        End Property

        Public Property NO_VenderComoInvitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.NO_VenderComoInvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_VenderComoInvitacion' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.NO_VenderComoInvitacionColumn) = value
            End Set
        End Property

        Public Property Oferta2_TipoPrecio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Oferta2_TipoPrecio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_TipoPrecio_Primeras' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Oferta2_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Producto_Servicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.Producto_ServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Producto_Servicio' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.Producto_ServicioColumn) = value
            End Set
        End Property

        Public Property RegimenIvaForzado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Perfil.RegimenIvaForzadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegimenIvaForzado' in table 'Articulos_Perfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Perfil.RegimenIvaForzadoColumn) = value
            End Set
        End Property
    End Class

    Public Class Articulos_PerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Articulos_PerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Articulos_PerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Articulos_PerfilRow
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

    Partial Public Class Departamentos_PerfilesDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Departamentos_Perfiles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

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

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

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

        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

        Public ReadOnly Property Con_SubdepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Subdepartamentos
            End Get
        End Property

        Public ReadOnly Property Tamanyo_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_Plus
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Departamentos_PerfilesRow
            Get
                Return CType(Me.Rows(index),Departamentos_PerfilesRow)
            End Get
        End Property

        Public Overloads Sub AddDepartamentos_PerfilesRow(ByVal row As Departamentos_PerfilesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentos_PerfilesRow(ByVal Perfil As Decimal, ByVal Linea As Decimal, ByVal Posicion As Decimal, ByVal Cod_Departamento As Decimal, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_Subdepartamentos As Boolean, ByVal Tamanyo_Plus As Decimal) As Departamentos_PerfilesRow
            Dim rowDepartamentos_PerfilesRow As Departamentos_PerfilesRow = CType(Me.NewRow,Departamentos_PerfilesRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Linea, Posicion, Cod_Departamento, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra, Con_Subdepartamentos, Tamanyo_Plus}
            rowDepartamentos_PerfilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentos_PerfilesRow)
            Return rowDepartamentos_PerfilesRow
        End Function

        Public Function FindByPerfilLinea(ByVal Perfil As Decimal, ByVal Linea As Decimal) As Departamentos_PerfilesRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Linea}),Departamentos_PerfilesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Departamentos_PerfilesDataTable = CType(MyBase.Clone,Departamentos_PerfilesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Departamentos_PerfilesDataTable()
        End Function
    End Class

    Partial Public Class Departamentos_PerfilesRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentos_Perfiles As Departamentos_PerfilesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentos_Perfiles = CType(Me.Table,Departamentos_PerfilesDataTable)
        End Sub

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
    End Class

    Public Class Departamentos_PerfilesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Departamentos_PerfilesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Departamentos_PerfilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Departamentos_PerfilesRow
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

    Partial Public Class Perfiles_TerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfiles_TerminalRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfiles_Terminal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfiles_TerminalRow
            Get
                Return CType(Me.Rows(index),Perfiles_TerminalRow)
            End Get
        End Property

        Public Event Perfiles_TerminalRowChanging As Perfiles_TerminalRowChangeEventHandler

        Public Event Perfiles_TerminalRowChanged As Perfiles_TerminalRowChangeEventHandler

        Public Event Perfiles_TerminalRowDeleting As Perfiles_TerminalRowChangeEventHandler

        Public Event Perfiles_TerminalRowDeleted As Perfiles_TerminalRowChangeEventHandler

        Public Overloads Sub AddPerfiles_TerminalRow(ByVal row As Perfiles_TerminalRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfiles_TerminalDataTable = CType(MyBase.Clone,Perfiles_TerminalDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfiles_TerminalDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPerfiles_TerminalRow() As Perfiles_TerminalRow
            Return CType(Me.NewRow,Perfiles_TerminalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfiles_TerminalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfiles_TerminalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfiles_TerminalRowChanged(Me, New Perfiles_TerminalRowChangeEvent(CType(e.Row,Perfiles_TerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfiles_TerminalRowChanging(Me, New Perfiles_TerminalRowChangeEvent(CType(e.Row,Perfiles_TerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfiles_TerminalRowDeleted(Me, New Perfiles_TerminalRowChangeEvent(CType(e.Row,Perfiles_TerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfiles_TerminalRowDeleting(Me, New Perfiles_TerminalRowChangeEvent(CType(e.Row,Perfiles_TerminalRow), e.Action))
        End Sub

        Public Sub RemovePerfiles_TerminalRow(ByVal row As Perfiles_TerminalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfiles_TerminalRow
        Inherits Global.System.Data.DataRow

        Private tablePerfiles_Terminal As Perfiles_TerminalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfiles_Terminal = CType(Me.Table,Perfiles_TerminalDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfiles_Terminal.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfiles_Terminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfiles_Terminal.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfiles_Terminal.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Perfiles_Terminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfiles_Terminal.DescripcionColumn) = value
            End Set
        End Property
    End Class

    Public Class Perfiles_TerminalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfiles_TerminalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfiles_TerminalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfiles_TerminalRow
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

    Partial Public Class DepartamentosAsociados_PerfilesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartamentosAsociados_PerfilesRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnLineaDepar As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnSubDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DepartamentosAsociados_Perfiles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property LineaDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaDepar
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property SubDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDepartamento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartamentosAsociados_PerfilesRow
            Get
                Return CType(Me.Rows(index),DepartamentosAsociados_PerfilesRow)
            End Get
        End Property

        Public Event DepartamentosAsociados_PerfilesRowChanging As DepartamentosAsociados_PerfilesRowChangeEventHandler

        Public Event DepartamentosAsociados_PerfilesRowChanged As DepartamentosAsociados_PerfilesRowChangeEventHandler

        Public Event DepartamentosAsociados_PerfilesRowDeleting As DepartamentosAsociados_PerfilesRowChangeEventHandler

        Public Event DepartamentosAsociados_PerfilesRowDeleted As DepartamentosAsociados_PerfilesRowChangeEventHandler

        Public Overloads Sub AddDepartamentosAsociados_PerfilesRow(ByVal row As DepartamentosAsociados_PerfilesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentosAsociados_PerfilesRow(ByVal Perfil As Decimal, ByVal LineaDepar As Decimal, ByVal Linea As Decimal, ByVal Posicion As Decimal, ByVal Departamento As Decimal, ByVal SubDepartamento As Decimal, ByVal Descripcion As String) As DepartamentosAsociados_PerfilesRow
            Dim rowDepartamentosAsociados_PerfilesRow As DepartamentosAsociados_PerfilesRow = CType(Me.NewRow,DepartamentosAsociados_PerfilesRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, LineaDepar, Linea, Posicion, Departamento, SubDepartamento, Descripcion}
            rowDepartamentosAsociados_PerfilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentosAsociados_PerfilesRow)
            Return rowDepartamentosAsociados_PerfilesRow
        End Function

        Public Function FindByLineaLineaDeparPerfil(ByVal Linea As Decimal, ByVal LineaDepar As Decimal, ByVal Perfil As Decimal) As DepartamentosAsociados_PerfilesRow
            Return CType(Me.Rows.Find(New Object() {Linea, LineaDepar, Perfil}),DepartamentosAsociados_PerfilesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartamentosAsociados_PerfilesDataTable = CType(MyBase.Clone,DepartamentosAsociados_PerfilesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartamentosAsociados_PerfilesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLineaDepar = MyBase.Columns("LineaDepar")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnSubDepartamento = MyBase.Columns("SubDepartamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLineaDepar = New Global.System.Data.DataColumn("LineaDepar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaDepar)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnSubDepartamento = New Global.System.Data.DataColumn("SubDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnLineaDepar, Me.columnPerfil}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnLineaDepar.AllowDBNull = false
            Me.columnPerfil.AllowDBNull = false
        End Sub

        Public Function NewDepartamentosAsociados_PerfilesRow() As DepartamentosAsociados_PerfilesRow
            Return CType(Me.NewRow,DepartamentosAsociados_PerfilesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartamentosAsociados_PerfilesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartamentosAsociados_PerfilesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DepartamentosAsociados_PerfilesRowChanged(Me, New DepartamentosAsociados_PerfilesRowChangeEvent(CType(e.Row,DepartamentosAsociados_PerfilesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DepartamentosAsociados_PerfilesRowChanging(Me, New DepartamentosAsociados_PerfilesRowChangeEvent(CType(e.Row,DepartamentosAsociados_PerfilesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DepartamentosAsociados_PerfilesRowDeleted(Me, New DepartamentosAsociados_PerfilesRowChangeEvent(CType(e.Row,DepartamentosAsociados_PerfilesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DepartamentosAsociados_PerfilesRowDeleting(Me, New DepartamentosAsociados_PerfilesRowChangeEvent(CType(e.Row,DepartamentosAsociados_PerfilesRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentosAsociados_PerfilesRow(ByVal row As DepartamentosAsociados_PerfilesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DepartamentosAsociados_PerfilesRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentosAsociados_Perfiles As DepartamentosAsociados_PerfilesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentosAsociados_Perfiles = CType(Me.Table,DepartamentosAsociados_PerfilesDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.PerfilColumn) = value
            End Set
        End Property

        Public Property LineaDepar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.LineaDeparColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaDepar' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.LineaDeparColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.LineaColumn) = value
            End Set
        End Property

        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.PosicionColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.DepartamentoColumn) = value
            End Set
        End Property

        Public Property SubDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.SubDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDepartamento' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.SubDepartamentoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados_Perfiles.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DepartamentosAsociados_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados_Perfiles.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados_Perfiles.PosicionColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados_Perfiles.DescripcionColumn)
        End Function
    End Class

    Public Class DepartamentosAsociados_PerfilesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DepartamentosAsociados_PerfilesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DepartamentosAsociados_PerfilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DepartamentosAsociados_PerfilesRow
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

Namespace DsPerfilesArticulosTableAdapters

    Partial Public Class Articulos_PerfilTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Articulos_Perfil"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Posicion_Pantalla", "Posicion_Pantalla")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Cod_Depto_Venta", "Cod_Depto_Venta")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Descripcion_Abreviada", "Descripcion_Abreviada")
            tableMapping.ColumnMappings.Add("Descripcion_Ticket", "Descripcion_Ticket")
            tableMapping.ColumnMappings.Add("Descripcion_Display", "Descripcion_Display")
            tableMapping.ColumnMappings.Add("Descripcion_Cocina", "Descripcion_Cocina")
            tableMapping.ColumnMappings.Add("Descripcion_Graf_Lin_1", "Descripcion_Graf_Lin_1")
            tableMapping.ColumnMappings.Add("Descripcion_Graf_Lin_2", "Descripcion_Graf_Lin_2")
            tableMapping.ColumnMappings.Add("Descripcion_Graf_Lin_3", "Descripcion_Graf_Lin_3")
            tableMapping.ColumnMappings.Add("Color_Fondo", "Color_Fondo")
            tableMapping.ColumnMappings.Add("Color_Letra", "Color_Letra")
            tableMapping.ColumnMappings.Add("Cod_Iva_Venta", "Cod_Iva_Venta")
            tableMapping.ColumnMappings.Add("Impresoras_Aux", "Impresoras_Aux")
            tableMapping.ColumnMappings.Add("Vendible", "Vendible")
            tableMapping.ColumnMappings.Add("Descripcion_Libre", "Descripcion_Libre")
            tableMapping.ColumnMappings.Add("Confimacion_Precio", "Confimacion_Precio")
            tableMapping.ColumnMappings.Add("Es_Peso", "Es_Peso")
            tableMapping.ColumnMappings.Add("Comisionable", "Comisionable")
            tableMapping.ColumnMappings.Add("Articulo_Dos_Por_Uno", "Articulo_Dos_Por_Uno")
            tableMapping.ColumnMappings.Add("No_Imprimir_Ticket_Si_Valor_Cero", "No_Imprimir_Ticket_Si_Valor_Cero")
            tableMapping.ColumnMappings.Add("No_Avisar_Si_Precio_O_Unid_Cero", "No_Avisar_Si_Precio_O_Unid_Cero")
            tableMapping.ColumnMappings.Add("Avisar_Modif_Precio_Peso", "Avisar_Modif_Precio_Peso")
            tableMapping.ColumnMappings.Add("PVP1", "PVP1")
            tableMapping.ColumnMappings.Add("PVP2", "PVP2")
            tableMapping.ColumnMappings.Add("PVP3", "PVP3")
            tableMapping.ColumnMappings.Add("PVP4", "PVP4")
            tableMapping.ColumnMappings.Add("PVP5", "PVP5")
            tableMapping.ColumnMappings.Add("Comision1", "Comision1")
            tableMapping.ColumnMappings.Add("Comision2", "Comision2")
            tableMapping.ColumnMappings.Add("Comision3", "Comision3")
            tableMapping.ColumnMappings.Add("Comision4", "Comision4")
            tableMapping.ColumnMappings.Add("Comision5", "Comision5")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_1", "Descripcion_Proporcion_1")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_2", "Activar_Proporcion_2")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_3", "Activar_Proporcion_3")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_4", "Activar_Proporcion_4")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_5", "Activar_Proporcion_5")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_6", "Activar_Proporcion_6")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_7", "Activar_Proporcion_7")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_8", "Activar_Proporcion_8")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_9", "Activar_Proporcion_9")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_2", "Cantidad_Descontar_Proporcion_2")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_3", "Cantidad_Descontar_Proporcion_3")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_4", "Cantidad_Descontar_Proporcion_4")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_5", "Cantidad_Descontar_Proporcion_5")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_6", "Cantidad_Descontar_Proporcion_6")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_7", "Cantidad_Descontar_Proporcion_7")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_8", "Cantidad_Descontar_Proporcion_8")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_9", "Cantidad_Descontar_Proporcion_9")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_2", "Descripcion_Proporcion_2")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_3", "Descripcion_Proporcion_3")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_4", "Descripcion_Proporcion_4")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_5", "Descripcion_Proporcion_5")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_6", "Descripcion_Proporcion_6")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_7", "Descripcion_Proporcion_7")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_8", "Descripcion_Proporcion_8")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_9", "Descripcion_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_2", "PVP1_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_3", "PVP1_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_4", "PVP1_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_5", "PVP1_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_6", "PVP1_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_7", "PVP1_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_8", "PVP1_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_9", "PVP1_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_2", "PVP2_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_3", "PVP2_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_4", "PVP2_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_5", "PVP2_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_6", "PVP2_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_7", "PVP2_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_8", "PVP2_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_9", "PVP2_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_2", "PVP3_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_3", "PVP3_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_4", "PVP3_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_5", "PVP3_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_6", "PVP3_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_7", "PVP3_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_8", "PVP3_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_9", "PVP3_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_2", "PVP4_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_3", "PVP4_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_4", "PVP4_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_5", "PVP4_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_6", "PVP4_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_7", "PVP4_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_8", "PVP4_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_9", "PVP4_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_2", "PVP5_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_3", "PVP5_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_4", "PVP5_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_5", "PVP5_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_6", "PVP5_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_7", "PVP5_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_8", "PVP5_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_9", "PVP5_Proporcion_9")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_2", "PLU_Descontar_Proporcion_2")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_3", "PLU_Descontar_Proporcion_3")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_4", "PLU_Descontar_Proporcion_4")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_5", "PLU_Descontar_Proporcion_5")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_6", "PLU_Descontar_Proporcion_6")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_7", "PLU_Descontar_Proporcion_7")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_8", "PLU_Descontar_Proporcion_8")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_9", "PLU_Descontar_Proporcion_9")
            tableMapping.ColumnMappings.Add("Cod_Perfil_Comentario", "Cod_Perfil_Comentario")
            tableMapping.ColumnMappings.Add("Activar_Coment_Auto", "Activar_Coment_Auto")
            tableMapping.ColumnMappings.Add("Combinable", "Combinable")
            tableMapping.ColumnMappings.Add("Descripcion_Combinado", "Descripcion_Combinado")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_1", "Precio_Base_Combinado_1")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_2", "Precio_Base_Combinado_2")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_3", "Precio_Base_Combinado_3")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_4", "Precio_Base_Combinado_4")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_5", "Precio_Base_Combinado_5")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_1", "Precio_Aux_Combinado_1")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_2", "Precio_Aux_Combinado_2")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_3", "Precio_Aux_Combinado_3")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_4", "Precio_Aux_Combinado_4")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_5", "Precio_Aux_Combinado_5")
            tableMapping.ColumnMappings.Add("Activar_Siempre_Combinado", "Activar_Siempre_Combinado")
            tableMapping.ColumnMappings.Add("Obligatoriedad_Combinado", "Obligatoriedad_Combinado")
            tableMapping.ColumnMappings.Add("Tipo_Asociacion_Combinado", "Tipo_Asociacion_Combinado")
            tableMapping.ColumnMappings.Add("Depto_Asoc_Combinado", "Depto_Asoc_Combinado")
            tableMapping.ColumnMappings.Add("Maxipantalla_Asoc_Combinado", "Maxipantalla_Asoc_Combinado")
            tableMapping.ColumnMappings.Add("Articulo_Con_Puntos", "Articulo_Con_Puntos")
            tableMapping.ColumnMappings.Add("Puntos_Extras", "Puntos_Extras")
            tableMapping.ColumnMappings.Add("Puntos_Por_Cada_X_Importe", "Puntos_Por_Cada_X_Importe")
            tableMapping.ColumnMappings.Add("Puntos_Regalar_Y_Puntos", "Puntos_Regalar_Y_Puntos")
            tableMapping.ColumnMappings.Add("Articulo_Regalo", "Articulo_Regalo")
            tableMapping.ColumnMappings.Add("Puntos_Necesarios_Art_Regalo", "Puntos_Necesarios_Art_Regalo")
            tableMapping.ColumnMappings.Add("Precio_Modificable", "Precio_Modificable")
            tableMapping.ColumnMappings.Add("SDO_Por_Cada_Unidad", "SDO_Por_Cada_Unidad")
            tableMapping.ColumnMappings.Add("SDO_Aplicar_x_Unidades", "SDO_Aplicar_x_Unidades")
            tableMapping.ColumnMappings.Add("SDO_Tipo_Aplicar", "SDO_Tipo_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Plu_Aplicar", "SDO_Plu_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Depar_Aplicar", "SDO_Depar_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Tipo_Precio_Aplicar", "SDO_Tipo_Precio_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Desc_Texto_Oferta", "SDO_Desc_Texto_Oferta")
            tableMapping.ColumnMappings.Add("Activar_Coste_Manual_En_Ventas", "Activar_Coste_Manual_En_Ventas")
            tableMapping.ColumnMappings.Add("Coste_Manual", "Coste_Manual")
            tableMapping.ColumnMappings.Add("Fecha_Inicial_Oferta", "Fecha_Inicial_Oferta")
            tableMapping.ColumnMappings.Add("Fecha_Final_Oferta", "Fecha_Final_Oferta")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_Activa", "Tipo_Oferta_Activa")
            tableMapping.ColumnMappings.Add("Oferta1_Precio", "Oferta1_Precio")
            tableMapping.ColumnMappings.Add("Oferta1_Dto", "Oferta1_Dto")
            tableMapping.ColumnMappings.Add("Oferta2_Cada_x_Uds", "Oferta2_Cada_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta2_x_Uds_Regalo", "Oferta2_x_Uds_Regalo")
            tableMapping.ColumnMappings.Add("Oferta2_Plu_Regalo", "Oferta2_Plu_Regalo")
            tableMapping.ColumnMappings.Add("Oferta2_Descrip_Regalo", "Oferta2_Descrip_Regalo")
            tableMapping.ColumnMappings.Add("Oferta3_Primeras_x_Uds", "Oferta3_Primeras_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta3_TipoPrecio_Primeras", "Oferta3_TipoPrecio_Primeras")
            tableMapping.ColumnMappings.Add("Oferta3_Precio_Primeras", "Oferta3_Precio_Primeras")
            tableMapping.ColumnMappings.Add("Oferta3_Siguientes_x_Uds", "Oferta3_Siguientes_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta3_Precio_Siguientes", "Oferta3_Precio_Siguientes")
            tableMapping.ColumnMappings.Add("Oferta4_Cada_x_Uds", "Oferta4_Cada_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta4_Precio", "Oferta4_Precio")
            tableMapping.ColumnMappings.Add("Tara", "Tara")
            tableMapping.ColumnMappings.Add("ArticuloModificado", "ArticuloModificado")
            tableMapping.ColumnMappings.Add("Precio_Rebajas_1", "Precio_Rebajas_1")
            tableMapping.ColumnMappings.Add("Precio_Rebajas_2", "Precio_Rebajas_2")
            tableMapping.ColumnMappings.Add("Precio_Rebajas_3", "Precio_Rebajas_3")
            tableMapping.ColumnMappings.Add("Dto_Rebajas_1", "Dto_Rebajas_1")
            tableMapping.ColumnMappings.Add("Dto_Rebajas_2", "Dto_Rebajas_2")
            tableMapping.ColumnMappings.Add("Dto_Rebajas_3", "Dto_Rebajas_3")
            tableMapping.ColumnMappings.Add("Articulo_ConRebajas", "Articulo_ConRebajas")
            tableMapping.ColumnMappings.Add("Aplicar_Precio_PorTyc", "Aplicar_Precio_PorTyc")
            tableMapping.ColumnMappings.Add("Articulo_Visible_EnTpv", "Articulo_Visible_EnTpv")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_1", "Oferta5_Desde_x_Uds_1")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_1", "Oferta5_Hasta_x_Uds_1")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_1", "Oferta5_Precio_1")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_1", "Oferta5_Descuento_1")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_2", "Oferta5_Desde_x_Uds_2")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_2", "Oferta5_Hasta_x_Uds_2")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_2", "Oferta5_Precio_2")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_2", "Oferta5_Descuento_2")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_3", "Oferta5_Desde_x_Uds_3")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_3", "Oferta5_Hasta_x_Uds_3")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_3", "Oferta5_Precio_3")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_3", "Oferta5_Descuento_3")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_4", "Oferta5_Desde_x_Uds_4")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_4", "Oferta5_Hasta_x_Uds_4")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_4", "Oferta5_Precio_4")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_4", "Oferta5_Descuento_4")
            tableMapping.ColumnMappings.Add("CodigoAsocSugerencias", "CodigoAsocSugerencias")
            tableMapping.ColumnMappings.Add("Prefijo_Texto_Oferta", "Prefijo_Texto_Oferta")
            tableMapping.ColumnMappings.Add("Dto1", "Dto1")
            tableMapping.ColumnMappings.Add("Dto2", "Dto2")
            tableMapping.ColumnMappings.Add("Dto3", "Dto3")
            tableMapping.ColumnMappings.Add("Dto4", "Dto4")
            tableMapping.ColumnMappings.Add("Dto5", "Dto5")
            tableMapping.ColumnMappings.Add("AplicarDtosDelArticuloEn_Proporciones", "AplicarDtosDelArticuloEn_Proporciones")
            tableMapping.ColumnMappings.Add("AplicarDtosDelArticuloEn_Combinados", "AplicarDtosDelArticuloEn_Combinados")
            tableMapping.ColumnMappings.Add("Oferta2_Dep_Regalo", "Oferta2_Dep_Regalo")
            tableMapping.ColumnMappings.Add("NO_VenderComoInvitacion", "NO_VenderComoInvitacion")
            tableMapping.ColumnMappings.Add("Oferta2_TipoPrecio_Primeras", "Oferta2_TipoPrecio_Primeras")
            tableMapping.ColumnMappings.Add("Producto_Servicio", "Producto_Servicio")
            tableMapping.ColumnMappings.Add("RegimenIvaForzado", "RegimenIvaForzado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Articulos_Perfil] WHERE (([Perfil] = @Original_Perfil) AND ([Linea] = @Original_Linea) AND ([Cod_Articulo] = @Original_Cod_Articulo) AND ([Posicion_Pantalla] = @Original_Posicion_Pantalla) AND ([Descripcion] = @Original_Descripcion) AND ([Cod_Depto_Venta] = @Original_Cod_Depto_Venta) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Descripcion_Abreviada] = @Original_Descripcion_Abreviada) AND ([Descripcion_Ticket] = @Original_Descripcion_Ticket) AND ([Descripcion_Display] = @Original_Descripcion_Display) AND ([Descripcion_Cocina] = @Original_Descripcion_Cocina) AND ([Descripcion_Graf_Lin_1] = @Original_Descripcion_Graf_Lin_1) AND ([Descripcion_Graf_Lin_2] = @Original_Descripcion_Graf_Lin_2) AND ([Descripcion_Graf_Lin_3] = @Original_Descripcion_Graf_Lin_3) AND ([Color_Fondo] = @Original_Color_Fondo) AND ([Color_Letra] = @Original_Color_Letra) AND ([Cod_Iva_Venta] = @Original_Cod_Iva_Venta) AND ([Impresoras_Aux] = @Original_Impresoras_Aux) AND ([Vendible] = @Original_Vendible) AND ([Descripcion_Libre] = @Original_Descripcion_Libre) AND ([Confimacion_Precio] = @Original_Confimacion_Precio) AND ([Es_Peso] = @Original_Es_Peso) AND ([Comisionable] = @Original_Comisionable) AND ([Articulo_Dos_Por_Uno] = @Original_Articulo_Dos_Por_Uno) AND ([No_Imprimir_Ticket_Si_Valor_Cero] = @Original_No_Imprimir_Ticket_Si_Valor_Cero) AND ([No_Avisar_Si_Precio_O_Unid_Cero] = @Original_No_Avisar_Si_Precio_O_Unid_Cero) AND ([Avisar_Modif_Precio_Peso] = @Original_Avisar_Modif_Precio_Peso) AND ([PVP1] = @Original_PVP1) AND ([PVP2] = @Original_PVP2) AND ([PVP3] = @Original_PVP3) AND ([PVP4] = @Original_PVP4) AND ([PVP5] = @Original_PVP5) AND ([Comision1] = @Original_Comision1) AND ([Comision2] = @Original_Comision2) AND ([Comision3] = @Original_Comision3) AND ([Comision4] = @Original_Comision4) AND ([Comision5] = @Original_Comision5) AND ([Descripcion_Proporcion_1] = @Original_Descripcion_Proporcion_1) AND ([Activar_Proporcion_2] = @Original_Activar_Proporcion_2) AND ([Activar_Proporcion_3] = @Original_Activar_Proporcion_3) AND ([Activar_Proporcion_4] = @Original_Activar_Proporcion_4) AND ([Activar_Proporcion_5] = @Original_Activar_Proporcion_5) AND ([Activar_Proporcion_6] = @Original_Activar_Proporcion_6) AND ([Activar_Proporcion_7] = @Original_Activar_Proporcion_7) AND ([Activar_Proporcion_8] = @Original_Activar_Proporcion_8) AND ([Activar_Proporcion_9] = @Original_Activar_Proporcion_9) AND ([Cantidad_Descontar_Proporcion_2] = @Original_Cantidad_Descontar_Proporcion_2) AND ([Cantidad_Descontar_Proporcion_3] = @Original_Cantidad_Descontar_Proporcion_3) AND ([Cantidad_Descontar_Proporcion_4] = @Original_Cantidad_Descontar_Proporcion_4) AND ([Cantidad_Descontar_Proporcion_5] = @Original_Cantidad_Descontar_Proporcion_5) AND ([Cantidad_Descontar_Proporcion_6] = @Original_Cantidad_Descontar_Proporcion_6) AND ([Cantidad_Descontar_Proporcion_7] = @Original_Cantidad_Descontar_Proporcion_7) AND ([Cantidad_Descontar_Proporcion_8] = @Original_Cantidad_Descontar_Proporcion_8) AND ([Cantidad_Descontar_Proporcion_9] = @Original_Cantidad_Descontar_Proporcion_9) AND ([Descripcion_Proporcion_2] = @Original_Descripcion_Proporcion_2) AND ([Descripcion_Proporcion_3] = @Original_Descripcion_Proporcion_3) AND ([Descripcion_Proporcion_4] = @Original_Descripcion_Proporcion_4) AND ([Descripcion_Proporcion_5] = @Original_Descripcion_Proporcion_5) AND ([Descripcion_Proporcion_6] = @Original_Descripcion_Proporcion_6) AND ([Descripcion_Proporcion_7] = @Original_Descripcion_Proporcion_7) AND ([Descripcion_Proporcion_8] = @Original_Descripcion_Proporcion_8) AND ([Descripcion_Proporcion_9] = @Original_Descripcion_Proporcion_9) AND ([PVP1_Proporcion_2] = @Original_PVP1_Proporcion_2) AND ([PVP1_Proporcion_3] = @Original_PVP1_Proporcion_3) AND ([PVP1_Proporcion_4] = @Original_PVP1_Proporcion_4) AND ([PVP1_Proporcion_5] = @Original_PVP1_Proporcion_5) AND ([PVP1_Proporcion_6] = @Original_PVP1_Proporcion_6) AND ([PVP1_Proporcion_7] = @Original_PVP1_Proporcion_7) AND ([PVP1_Proporcion_8] = @Original_PVP1_Proporcion_8) AND ([PVP1_Proporcion_9] = @Original_PVP1_Proporcion_9) AND ([PVP2_Proporcion_2] = @Original_PVP2_Proporcion_2) AND ([PVP2_Proporcion_3] = @Original_PVP2_Proporcion_3) AND ([PVP2_Proporcion_4] = @Original_PVP2_Proporcion_4) AND ([PVP2_Proporcion_5] = @Original_PVP2_Proporcion_5) AND ([PVP2_Proporcion_6] = @Original_PVP2_Proporcion_6) AND ([PVP2_Proporcion_7] = @Original_PVP2_Proporcion_7) AND ([PVP2_Proporcion_8] = @Original_PVP2_Proporcion_8) AND ([PVP2_Proporcion_9] = @Original_PVP2_Proporcion_9) AND ([PVP3_Proporcion_2] = @Original_PVP3_Proporcion_2) AND ([PVP3_Proporcion_3] = @Original_PVP3_Proporcion_3) AND ([PVP3_Proporcion_4] = @Original_PVP3_Proporcion_4) AND ([PVP3_Proporcion_5] = @Original_PVP3_Proporcion_5) AND ([PVP3_Proporcion_6] = @Original_PVP3_Proporcion_6) AND ([PVP3_Proporcion_7] = @Original_PVP3_Proporcion_7) AND ([PVP3_Proporcion_8] = @Original_PVP3_Proporcion_8) AND ([PVP3_Proporcion_9] = @Original_PVP3_Proporcion_9) AND ([PVP4_Proporcion_2] = @Original_PVP4_Proporcion_2) AND ([PVP4_Proporcion_3] = @Original_PVP4_Proporcion_3) AND ([PVP4_Proporcion_4] = @Original_PVP4_Proporcion_4) AND ([PVP4_Proporcion_5] = @Original_PVP4_Proporcion_5) AND ([PVP4_Proporcion_6] = @Original_PVP4_Proporcion_6) AND ([PVP4_Proporcion_7] = @Original_PVP4_Proporcion_7) AND ([PVP4_Proporcion_8] = @Original_PVP4_Proporcion_8) AND ([PVP4_Proporcion_9] = @Original_PVP4_Proporcion_9) AND ([PVP5_Proporcion_2] = @Original_PVP5_Proporcion_2) AND ([PVP5_Proporcion_3] = @Original_PVP5_Proporcion_3) AND ([PVP5_Proporcion_4] = @Original_PVP5_Proporcion_4) AND ([PVP5_Proporcion_5] = @Original_PVP5_Proporcion_5) AND ([PVP5_Proporcion_6] = @Original_PVP5_Proporcion_6) AND ([PVP5_Proporcion_7] = @Original_PVP5_Proporcion_7) AND ([PVP5_Proporcion_8] = @Original_PVP5_Proporcion_8) AND ([PVP5_Proporcion_9] = @Original_PVP5_Proporcion_9) AND ([PLU_Descontar_Proporcion_2] = @Original_PLU_Descontar_Proporcion_2) AND ([PLU_Descontar_Proporcion_3] = @Original_PLU_Descontar_Proporcion_3) AND ([PLU_Descontar_Proporcion_4] = @Original_PLU_Descontar_Proporcion_4) AND ([PLU_Descontar_Proporcion_5] = @Original_PLU_Descontar_Proporcion_5) AND ([PLU_Descontar_Proporcion_6] = @Original_PLU_Descontar_Proporcion_6) AND ([PLU_Descontar_Proporcion_7] = @Original_PLU_Descontar_Proporcion_7) AND ([PLU_Descontar_Proporcion_8] = @Original_PLU_Descontar_Proporcion_8) AND ([PLU_Descontar_Proporcion_9] = @Original_PLU_Descontar_Proporcion_9) AND ([Cod_Perfil_Comentario] = @Original_Cod_Perfil_Comentario) AND ([Activar_Coment_Auto] = @Original_Activar_Coment_Auto) AND ([Combinable] = @Original_Combinable) AND ([Descripcion_Combinado] = @Original_Descripcion_Combinado) AND ([Precio_Base_Combinado_1] = @Original_Precio_Base_Combinado_1) AND ([Precio_Base_Combinado_2] = @Original_Precio_Base_Combinado_2) AND ([Precio_Base_Combinado_3] = @Original_Precio_Base_Combinado_3) AND ([Precio_Base_Combinado_4] = @Original_Precio_Base_Combinado_4) AND ([Precio_Base_Combinado_5] = @Original_Precio_Base_Combinado_5) AND ([Precio_Aux_Combinado_1] = @Original_Precio_Aux_Combinado_1) AND ([Precio_Aux_Combinado_2] = @Original_Precio_Aux_Combinado_2) AND ([Precio_Aux_Combinado_3] = @Original_Precio_Aux_Combinado_3) AND ([Precio_Aux_Combinado_4] = @Original_Precio_Aux_Combinado_4) AND ([Precio_Aux_Combinado_5] = @Original_Precio_Aux_Combinado_5) AND ([Activar_Siempre_Combinado] = @Original_Activar_Siempre_Combinado) AND ([Obligatoriedad_Combinado] = @Original_Obligatoriedad_Combinado) AND ([Tipo_Asociacion_Combinado] = @Original_Tipo_Asociacion_Combinado) AND ([Depto_Asoc_Combinado] = @Original_Depto_Asoc_Combinado) AND ([Maxipantalla_Asoc_Combinado] = @Original_Maxipantalla_Asoc_Combinado) AND ([Articulo_Con_Puntos] = @Original_Articulo_Con_Puntos) AND ([Puntos_Extras] = @Original_Puntos_Extras) AND ([Puntos_Por_Cada_X_Importe] = @Original_Puntos_Por_Cada_X_Importe) AND ([Puntos_Regalar_Y_Puntos] = @Original_Puntos_Regalar_Y_Puntos) AND ([Articulo_Regalo] = @Original_Articulo_Regalo) AND ([Puntos_Necesarios_Art_Regalo] = @Original_Puntos_Necesarios_Art_Regalo) AND ([Precio_Modificable] = @Original_Precio_Modificable) AND ([SDO_Aplicar_x_Unidades] = @Original_SDO_Aplicar_x_Unidades) AND ([SDO_Depar_Aplicar] = @Original_SDO_Depar_Aplicar) AND ([SDO_Desc_Texto_Oferta] = @Original_SDO_Desc_Texto_Oferta) AND ([SDO_Plu_Aplicar] = @Original_SDO_Plu_Aplicar) AND ([SDO_Por_Cada_Unidad] = @Original_SDO_Por_Cada_Unidad) AND ([SDO_Tipo_Aplicar] = @Original_SDO_Tipo_Aplicar) AND ([SDO_Tipo_Precio_Aplicar] = @Original_SDO_Tipo_Precio_Aplicar) AND ([Activar_Coste_Manual_En_Ventas] = @Original_Activar_Coste_Manual_En_Ventas) AND ([Coste_Manual] = @Original_Coste_Manual) AND ([Fecha_Inicial_Oferta] = @Original_Fecha_Inicial_Oferta) AND ([Fecha_Final_Oferta] = @Original_Fecha_Final_Oferta) AND ([Tipo_Oferta_Activa] = @Original_Tipo_Oferta_Activa) AND ([Oferta1_Precio] = @Original_Oferta1_Precio) AND ([Oferta1_Dto] = @Original_Oferta1_Dto) AND ([Oferta2_Cada_x_Uds] = @Original_Oferta2_Cada_x_Uds) AND ([Oferta2_x_Uds_Regalo] = @Original_Oferta2_x_Uds_Regalo) AND ([Oferta2_Plu_Regalo] = @Original_Oferta2_Plu_Regalo) AND ([Oferta2_Descrip_Regalo] = @Original_Oferta2_Descrip_Regalo) AND ([Oferta3_Primeras_x_Uds] = @Original_Oferta3_Primeras_x_Uds) AND ([Oferta3_TipoPrecio_Primeras] = @Original_Oferta3_TipoPrecio_Primeras) AND ([Oferta3_Precio_Primeras] = @Original_Oferta3_Precio_Primeras) AND ([Oferta3_Siguientes_x_Uds] = @Original_Oferta3_Siguientes_x_Uds) AND ([Oferta3_Precio_Siguientes] = @Original_Oferta3_Precio_Siguientes) AND ([Oferta4_Cada_x_Uds] = @Original_Oferta4_Cada_x_Uds) AND ([Oferta4_Precio] = @Original_Oferta4_Precio) AND ([ArticuloModificado] = @Original_ArticuloModificado) AND ([Tara] = @Original_Tara) AND ([Aplicar_Precio_PorTyc] = @Original_Aplicar_Precio_PorTyc) AND ([Articulo_ConRebajas] = @Original_Articulo_ConRebajas) AND ([Articulo_Visible_EnTpv] = @Original_Articulo_Visible_EnTpv) AND ([Dto_Rebajas_1] = @Original_Dto_Rebajas_1) AND ([Dto_Rebajas_2] = @Original_Dto_Rebajas_2) AND ([Dto_Rebajas_3] = @Original_Dto_Rebajas_3) AND ([Precio_Rebajas_1] = @Original_Precio_Rebajas_1) AND ([Precio_Rebajas_2] = @Original_Precio_Rebajas_2) AND ([Precio_Rebajas_3] = @Original_Precio_Rebajas_3) AND ([Oferta5_Desde_x_Uds_1] = @Original_Oferta5_Desde_x_Uds_1) AND ([Oferta5_Hasta_x_Uds_1] = @Original_Oferta5_Hasta_x_Uds_1) AND ([Oferta5_Precio_1] = @Original_Oferta5_Precio_1) AND ([Oferta5_Descuento_1] = @Original_Oferta5_Descuento_1) AND ([Oferta5_Desde_x_Uds_2] = @Original_Oferta5_Desde_x_Uds_2) AND ([Oferta5_Hasta_x_Uds_2] = @Original_Oferta5_Hasta_x_Uds_2) AND ([Oferta5_Precio_2] = @Original_Oferta5_Precio_2) AND ([Oferta5_Descuento_2] = @Original_Oferta5_Descuento_2) AND ([Oferta5_Desde_x_Uds_3] = @Original_Oferta5_Desde_x_Uds_3) AND ([Oferta5_Hasta_x_Uds_3] = @Original_Oferta5_Hasta_x_Uds_3) AND ([Oferta5_Precio_3] = @Original_Oferta5_Precio_3) AND ([Oferta5_Descuento_3] = @Original_Oferta5_Descuento_3) AND ([Oferta5_Desde_x_Uds_4] = @Original_Oferta5_Desde_x_Uds_4) AND ([Oferta5_Hasta_x_Uds_4] = @Original_Oferta5_Hasta_x_Uds_4) AND ([Oferta5_Precio_4] = @Original_Oferta5_Precio_4) AND ([Oferta5_Descuento_4] = @Original_Oferta5_Descuento_4) AND ([CodigoAsocSugerencias] = @Original_CodigoAsocSugerencias) AND ([Prefijo_Texto_Oferta] = @Original_Prefijo_Texto_Oferta) AND ([Dto1] = @Original_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Dto3] = @Original_Dto3) AND ([Dto4] = @Original_Dto4) AND ([Dto5] = @Original_Dto5) AND ([AplicarDtosDelArticuloEn_Proporciones] = @Original_AplicarDtosDelArticuloEn_Proporciones) AND ([AplicarDtosDelArticuloEn_Combinados] = @Original_AplicarDtosDelArticuloEn_Combinados) AND ([Oferta2_Dep_Regalo] = @Original_Oferta2_Dep_Regalo) AND ([NO_VenderComoInvitacion] = @Original_NO_VenderComoInvitacion) AND ([Oferta2_TipoPrecio_Primeras] = @Original_Oferta2_TipoPrecio_Primeras) AND ([Producto_Servicio] = @Original_Producto_Servicio) AND ([RegimenIvaForzado] = @Original_RegimenIvaForzado))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Posicion_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Posicion_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Depto_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Depto_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Graf_Lin_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Graf_Lin_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Graf_Lin_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Iva_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresoras_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresoras_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vendible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vendible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Libre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Libre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Confimacion_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Confimacion_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisionable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisionable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Dos_Por_Uno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Dos_Por_Uno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Modif_Precio_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Modif_Precio_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Perfil_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Perfil_Comentario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Coment_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coment_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Combinable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Combinado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Siempre_Combinado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Siempre_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatoriedad_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatoriedad_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Asociacion_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Asociacion_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Depto_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depto_Asoc_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Maxipantalla_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Maxipantalla_Asoc_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Con_Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Extras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Extras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Por_Cada_X_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Por_Cada_X_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalar_Y_Puntos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalar_Y_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Necesarios_Art_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Necesarios_Art_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Modificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Modificable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Aplicar_x_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Aplicar_x_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Depar_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Depar_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Desc_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Desc_Texto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Plu_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Plu_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Por_Cada_Unidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Por_Cada_Unidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Tipo_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Tipo_Precio_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Precio_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Coste_Manual_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coste_Manual_En_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coste_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicial_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta_Activa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Activa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta1_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta1_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Cada_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_x_Uds_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_x_Uds_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Plu_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Plu_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Descrip_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Descrip_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Primeras_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Primeras_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Precio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Primeras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Siguientes_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Siguientes_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Precio_Siguientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Siguientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta4_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Cada_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta4_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArticuloModificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloModificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tara", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_Precio_PorTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Precio_PorTyc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_ConRebajas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_ConRebajas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Visible_EnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Visible_EnTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAsocSugerencias", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAsocSugerencias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Prefijo_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo_Texto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarDtosDelArticuloEn_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Combinados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Dep_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Dep_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NO_VenderComoInvitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NO_VenderComoInvitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Producto_Servicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Articulos_Perfil] ([Perfil], [Linea], [Cod_Articulo], [Posicion_Pantalla], [Descripcion], [Cod_Depto_Venta], [Ruta_Grafico], [Descripcion_Abreviada], [Descripcion_Ticket], [Descripcion_Display], [Descripcion_Cocina], [Descripcion_Graf_Lin_1], [Descripcion_Graf_Lin_2], [Descripcion_Graf_Lin_3], [Color_Fondo], [Color_Letra], [Cod_Iva_Venta], [Impresoras_Aux], [Vendible], [Descripcion_Libre], [Confimacion_Precio], [Es_Peso], [Comisionable], [Articulo_Dos_Por_Uno], [No_Imprimir_Ticket_Si_Valor_Cero], [No_Avisar_Si_Precio_O_Unid_Cero], [Avisar_Modif_Precio_Peso], [PVP1], [PVP2], [PVP3], [PVP4], [PVP5], [Comision1], [Comision2], [Comision3], [Comision4], [Comision5], [Descripcion_Proporcion_1], [Activar_Proporcion_2], [Activar_Proporcion_3], [Activar_Proporcion_4], [Activar_Proporcion_5], [Activar_Proporcion_6], [Activar_Proporcion_7], [Activar_Proporcion_8], [Activar_Proporcion_9], [Cantidad_Descontar_Proporcion_2], [Cantidad_Descontar_Proporcion_3], [Cantidad_Descontar_Proporcion_4], [Cantidad_Descontar_Proporcion_5], [Cantidad_Descontar_Proporcion_6], [Cantidad_Descontar_Proporcion_7], [Cantidad_Descontar_Proporcion_8], [Cantidad_Descontar_Proporcion_9], [Descripcion_Proporcion_2], [Descripcion_Proporcion_3], [Descripcion_Proporcion_4], [Descripcion_Proporcion_5], [Descripcion_Proporcion_6], [Descripcion_Proporcion_7], [Descripcion_Proporcion_8], [Descripcion_Proporcion_9], [PVP1_Proporcion_2], [PVP1_Proporcion_3], [PVP1_Proporcion_4], [PVP1_Proporcion_5], [PVP1_Proporcion_6], [PVP1_Proporcion_7], [PVP1_Proporcion_8], [PVP1_Proporcion_9], [PVP2_Proporcion_2], [PVP2_Proporcion_3], [PVP2_Proporcion_4], [PVP2_Proporcion_5], [PVP2_Proporcion_6], [PVP2_Proporcion_7], [PVP2_Proporcion_8], [PVP2_Proporcion_9], [PVP3_Proporcion_2], [PVP3_Proporcion_3], [PVP3_Proporcion_4], [PVP3_Proporcion_5], [PVP3_Proporcion_6], [PVP3_Proporcion_7], [PVP3_Proporcion_8], [PVP3_Proporcion_9], [PVP4_Proporcion_2], [PVP4_Proporcion_3], [PVP4_Proporcion_4], [PVP4_Proporcion_5], [PVP4_Proporcion_6], [PVP4_Proporcion_7], [PVP4_Proporcion_8], [PVP4_Proporcion_9], [PVP5_Proporcion_2], [PVP5_Proporcion_3], [PVP5_Proporcion_4], [PVP5_Proporcion_5], [PVP5_Proporcion_6], [PVP5_Proporcion_7], [PVP5_Proporcion_8], [PVP5_Proporcion_9], [PLU_Descontar_Proporcion_2], [PLU_Descontar_Proporcion_3], [PLU_Descontar_Proporcion_4], [PLU_Descontar_Proporcion_5], [PLU_Descontar_Proporcion_6], [PLU_Descontar_Proporcion_7], [PLU_Descontar_Proporcion_8], [PLU_Descontar_Proporcion_9], [Cod_Perfil_Comentario], [Activar_Coment_Auto], [Combinable], [Descripcion_Combinado], [Precio_Base_Combinado_1], [Precio_Base_Combinado_2], [Precio_Base_Combinado_3], [Precio_Base_Combinado_4], [Precio_Base_Combinado_5], [Precio_Aux_Combinado_1], [Precio_Aux_Combinado_2], [Precio_Aux_Combinado_3], [Precio_Aux_Combinado_4], [Precio_Aux_Combinado_5], [Activar_Siempre_Combinado], [Obligatoriedad_Combinado], [Tipo_Asociacion_Combinado], [Depto_Asoc_Combinado], [Maxipantalla_Asoc_Combinado], [Articulo_Con_Puntos], [Puntos_Extras], [Puntos_Por_Cada_X_Importe], [Puntos_Regalar_Y_Puntos], [Articulo_Regalo], [Puntos_Necesarios_Art_Regalo], [Precio_Modificable], [SDO_Aplicar_x_Unidades], [SDO_Depar_Aplicar], [SDO_Desc_Texto_Oferta], [SDO_Plu_Aplicar], [SDO_Por_Cada_Unidad], [SDO_Tipo_Aplicar], [SDO_Tipo_Precio_Aplicar], [Activar_Coste_Manual_En_Ventas], [Coste_Manual], [Fecha_Inicial_Oferta], [Fecha_Final_Oferta], [Tipo_Oferta_Activa], [Oferta1_Precio], [Oferta1_Dto], [Oferta2_Cada_x_Uds], [Oferta2_x_Uds_Regalo], [Oferta2_Plu_Regalo], [Oferta2_Descrip_Regalo], [Oferta3_Primeras_x_Uds], [Oferta3_TipoPrecio_Primeras], [Oferta3_Precio_Primeras], [Oferta3_Siguientes_x_Uds], [Oferta3_Precio_Siguientes], [Oferta4_Cada_x_Uds], [Oferta4_Precio], [ArticuloModificado], [Tara], [Aplicar_Precio_PorTyc], [Articulo_ConRebajas], [Articulo_Visible_EnTpv], [Dto_Rebajas_1], [Dto_Rebajas_2], [Dto_Rebajas_3], [Precio_Rebajas_1], [Precio_Rebajas_2], [Precio_Rebajas_3], [Oferta5_Desde_x_Uds_1], [Oferta5_Hasta_x_Uds_1], [Oferta5_Precio_1], [Oferta5_Descuento_1], [Oferta5_Desde_x_Uds_2], [Oferta5_Hasta_x_Uds_2], [Oferta5_Precio_2], [Oferta5_Descuento_2], [Oferta5_Desde_x_Uds_3], [Oferta5_Hasta_x_Uds_3], [Oferta5_Precio_3], [Oferta5_Descuento_3], [Oferta5_Desde_x_Uds_4], [Oferta5_Hasta_x_Uds_4], [Oferta5_Precio_4], [Oferta5_Descuento_4], [CodigoAsocSugerencias], [Prefijo_Texto_Oferta], [Dto1], [Dto2], [Dto3], [Dto4], [Dto5], [AplicarDtosDelArticuloEn_Proporciones], [AplicarDtosDelArticuloEn_Combinados], [Oferta2_Dep_Regalo], [NO_VenderComoInvitacion], [Oferta2_TipoPrecio_Primeras], [Producto_Servicio], [RegimenIvaForzado]) VALUES (@Perfil, @Linea, @Cod_Articulo, @Posicion_Pantalla, @Descripcion, @Cod_Depto_Venta, @Ruta_Grafico, @Descripcion_Abreviada, @Descripcion_Ticket, @Descripcion_Display, @Descripcion_Cocina, @Descripcion_Graf_Lin_1, @Descripcion_Graf_Lin_2, @Descripcion_Graf_Lin_3, @Color_Fondo, @Color_Letra, @Cod_Iva_Venta, @Impresoras_Aux, @Vendible, @Descripcion_Libre, @Confimacion_Precio, @Es_Peso, @Comisionable, @Articulo_Dos_Por_Uno, @No_Imprimir_Ticket_Si_Valor_Cero, @No_Avisar_Si_Precio_O_Unid_Cero, @Avisar_Modif_Precio_Peso, @PVP1, @PVP2, @PVP3, @PVP4, @PVP5, @Comision1, @Comision2, @Comision3, @Comision4, @Comision5, @Descripcion_Proporcion_1, @Activar_Proporcion_2, @Activar_Proporcion_3, @Activar_Proporcion_4, @Activar_Proporcion_5, @Activar_Proporcion_6, @Activar_Proporcion_7, @Activar_Proporcion_8, @Activar_Proporcion_9, @Cantidad_Descontar_Proporcion_2, @Cantidad_Descontar_Proporcion_3, @Cantidad_Descontar_Proporcion_4, @Cantidad_Descontar_Proporcion_5, @Cantidad_Descontar_Proporcion_6, @Cantidad_Descontar_Proporcion_7, @Cantidad_Descontar_Proporcion_8, @Cantidad_Descontar_Proporcion_9, @Descripcion_Proporcion_2, @Descripcion_Proporcion_3, @Descripcion_Proporcion_4, @Descripcion_Proporcion_5, @Descripcion_Proporcion_6, @Descripcion_Proporcion_7, @Descripcion_Proporcion_8, @Descripcion_Proporcion_9, @PVP1_Proporcion_2, @PVP1_Proporcion_3, @PVP1_Proporcion_4, @PVP1_Proporcion_5, @PVP1_Proporcion_6, @PVP1_Proporcion_7, @PVP1_Proporcion_8, @PVP1_Proporcion_9, @PVP2_Proporcion_2, @PVP2_Proporcion_3, @PVP2_Proporcion_4, @PVP2_Proporcion_5, @PVP2_Proporcion_6, @PVP2_Proporcion_7, @PVP2_Proporcion_8, @PVP2_Proporcion_9, @PVP3_Proporcion_2, @PVP3_Proporcion_3, @PVP3_Proporcion_4, @PVP3_Proporcion_5, @PVP3_Proporcion_6, @PVP3_Proporcion_7, @PVP3_Proporcion_8, @PVP3_Proporcion_9, @PVP4_Proporcion_2, @PVP4_Proporcion_3, @PVP4_Proporcion_4, @PVP4_Proporcion_5, @PVP4_Proporcion_6, @PVP4_Proporcion_7, @PVP4_Proporcion_8, @PVP4_Proporcion_9, @PVP5_Proporcion_2, @PVP5_Proporcion_3, @PVP5_Proporcion_4, @PVP5_Proporcion_5, @PVP5_Proporcion_6, @PVP5_Proporcion_7, @PVP5_Proporcion_8, @PVP5_Proporcion_9, @PLU_Descontar_Proporcion_2, @PLU_Descontar_Proporcion_3, @PLU_Descontar_Proporcion_4, @PLU_Descontar_Proporcion_5, @PLU_Descontar_Proporcion_6, @PLU_Descontar_Proporcion_7, @PLU_Descontar_Proporcion_8, @PLU_Descontar_Proporcion_9, @Cod_Perfil_Comentario, @Activar_Coment_Auto, @Combinable, @Descripcion_Combinado, @Precio_Base_Combinado_1, @Precio_Base_Combinado_2, @Precio_Base_Combinado_3, @Precio_Base_Combinado_4, @Precio_Base_Combinado_5, @Precio_Aux_Combinado_1, @Precio_Aux_Combinado_2, @Precio_Aux_Combinado_3, @Precio_Aux_Combinado_4, @Precio_Aux_Combinado_5, @Activar_Siempre_Combinado, @Obligatoriedad_Combinado, @Tipo_Asociacion_Combinado, @Depto_Asoc_Combinado, @Maxipantalla_Asoc_Combinado, @Articulo_Con_Puntos, @Puntos_Extras, @Puntos_Por_Cada_X_Importe, @Puntos_Regalar_Y_Puntos, @Articulo_Regalo, @Puntos_Necesarios_Art_Regalo, @Precio_Modificable, @SDO_Aplicar_x_Unidades, @SDO_Depar_Aplicar, @SDO_Desc_Texto_Oferta, @SDO_Plu_Aplicar, @SDO_Por_Cada_Unidad, @SDO_Tipo_Aplicar, @SDO_Tipo_Precio_Aplicar, @Activar_Coste_Manual_En_Ventas, @Coste_Manual, @Fecha_Inicial_Oferta, @Fecha_Final_Oferta, @Tipo_Oferta_Activa, @Oferta1_Precio, @Oferta1_Dto, @Oferta2_Cada_x_Uds, @Oferta2_x_Uds_Regalo, @Oferta2_Plu_Regalo, @Oferta2_Descrip_Regalo, @Oferta3_Primeras_x_Uds, @Oferta3_TipoPrecio_Primeras, @Oferta3_Precio_Primeras, @Oferta3_Siguientes_x_Uds, @Oferta3_Precio_Siguientes, @Oferta4_Cada_x_Uds, @Oferta4_Precio, @ArticuloModificado, @Tara, @Aplicar_Precio_PorTyc, @Articulo_ConRebajas, @Articulo_Visible_EnTpv, @Dto_Rebajas_1, @Dto_Rebajas_2, @Dto_Rebajas_3, @Precio_Rebajas_1, @Precio_Rebajas_2, @Precio_Rebajas_3, @Oferta5_Desde_x_Uds_1, @Oferta5_Hasta_x_Uds_1, @Oferta5_Precio_1, @Oferta5_Descuento_1, @Oferta5_Desde_x_Uds_2, @Oferta5_Hasta_x_Uds_2, @Oferta5_Precio_2, @Oferta5_Descuento_2, @Oferta5_Desde_x_Uds_3, @Oferta5_Hasta_x_Uds_3, @Oferta5_Precio_3, @Oferta5_Descuento_3, @Oferta5_Desde_x_Uds_4, @Oferta5_Hasta_x_Uds_4, @Oferta5_Precio_4, @Oferta5_Descuento_4, @CodigoAsocSugerencias, @Prefijo_Texto_Oferta, @Dto1, @Dto2, @Dto3, @Dto4, @Dto5, @AplicarDtosDelArticuloEn_Proporciones, @AplicarDtosDelArticuloEn_Combinados, @Oferta2_Dep_Regalo, @NO_VenderComoInvitacion, @Oferta2_TipoPrecio_Primeras, @Producto_Servicio, @RegimenIvaForzado)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Posicion_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Posicion_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Depto_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Depto_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Graf_Lin_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Graf_Lin_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Graf_Lin_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Iva_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresoras_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresoras_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vendible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vendible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Libre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Libre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Confimacion_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Confimacion_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisionable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisionable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Dos_Por_Uno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Dos_Por_Uno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Modif_Precio_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Modif_Precio_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Perfil_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Perfil_Comentario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Coment_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coment_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Combinable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Combinado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Siempre_Combinado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Siempre_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatoriedad_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatoriedad_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Asociacion_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Asociacion_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Depto_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depto_Asoc_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Maxipantalla_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Maxipantalla_Asoc_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Con_Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Extras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Extras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Por_Cada_X_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Por_Cada_X_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalar_Y_Puntos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalar_Y_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Necesarios_Art_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Necesarios_Art_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Modificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Modificable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Aplicar_x_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Aplicar_x_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Depar_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Depar_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Desc_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Desc_Texto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Plu_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Plu_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Por_Cada_Unidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Por_Cada_Unidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Tipo_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Tipo_Precio_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Precio_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Coste_Manual_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coste_Manual_En_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coste_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicial_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta_Activa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Activa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta1_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta1_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Cada_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_x_Uds_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_x_Uds_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Plu_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Plu_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Descrip_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Descrip_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Primeras_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Primeras_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Precio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Primeras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Siguientes_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Siguientes_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Precio_Siguientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Siguientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta4_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Cada_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta4_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArticuloModificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloModificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tara", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_Precio_PorTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Precio_PorTyc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_ConRebajas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_ConRebajas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Visible_EnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Visible_EnTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAsocSugerencias", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAsocSugerencias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prefijo_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo_Texto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarDtosDelArticuloEn_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Combinados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Dep_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Dep_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NO_VenderComoInvitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NO_VenderComoInvitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Producto_Servicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Articulos_Perfil] SET [Perfil] = @Perfil, [Linea] = @Linea, [Cod_Articulo] = @Cod_Articulo, [Posicion_Pantalla] = @Posicion_Pantalla, [Descripcion] = @Descripcion, [Cod_Depto_Venta] = @Cod_Depto_Venta, [Ruta_Grafico] = @Ruta_Grafico, [Descripcion_Abreviada] = @Descripcion_Abreviada, [Descripcion_Ticket] = @Descripcion_Ticket, [Descripcion_Display] = @Descripcion_Display, [Descripcion_Cocina] = @Descripcion_Cocina, [Descripcion_Graf_Lin_1] = @Descripcion_Graf_Lin_1, [Descripcion_Graf_Lin_2] = @Descripcion_Graf_Lin_2, [Descripcion_Graf_Lin_3] = @Descripcion_Graf_Lin_3, [Color_Fondo] = @Color_Fondo, [Color_Letra] = @Color_Letra, [Cod_Iva_Venta] = @Cod_Iva_Venta, [Impresoras_Aux] = @Impresoras_Aux, [Vendible] = @Vendible, [Descripcion_Libre] = @Descripcion_Libre, [Confimacion_Precio] = @Confimacion_Precio, [Es_Peso] = @Es_Peso, [Comisionable] = @Comisionable, [Articulo_Dos_Por_Uno] = @Articulo_Dos_Por_Uno, [No_Imprimir_Ticket_Si_Valor_Cero] = @No_Imprimir_Ticket_Si_Valor_Cero, [No_Avisar_Si_Precio_O_Unid_Cero] = @No_Avisar_Si_Precio_O_Unid_Cero, [Avisar_Modif_Precio_Peso] = @Avisar_Modif_Precio_Peso, [PVP1] = @PVP1, [PVP2] = @PVP2, [PVP3] = @PVP3, [PVP4] = @PVP4, [PVP5] = @PVP5, [Comision1] = @Comision1, [Comision2] = @Comision2, [Comision3] = @Comision3, [Comision4] = @Comision4, [Comision5] = @Comision5, [Descripcion_Proporcion_1] = @Descripcion_Proporcion_1, [Activar_Proporcion_2] = @Activar_Proporcion_2, [Activar_Proporcion_3] = @Activar_Proporcion_3, [Activar_Proporcion_4] = @Activar_Proporcion_4, [Activar_Proporcion_5] = @Activar_Proporcion_5, [Activar_Proporcion_6] = @Activar_Proporcion_6, [Activar_Proporcion_7] = @Activar_Proporcion_7, [Activar_Proporcion_8] = @Activar_Proporcion_8, [Activar_Proporcion_9] = @Activar_Proporcion_9, [Cantidad_Descontar_Proporcion_2] = @Cantidad_Descontar_Proporcion_2, [Cantidad_Descontar_Proporcion_3] = @Cantidad_Descontar_Proporcion_3, [Cantidad_Descontar_Proporcion_4] = @Cantidad_Descontar_Proporcion_4, [Cantidad_Descontar_Proporcion_5] = @Cantidad_Descontar_Proporcion_5, [Cantidad_Descontar_Proporcion_6] = @Cantidad_Descontar_Proporcion_6, [Cantidad_Descontar_Proporcion_7] = @Cantidad_Descontar_Proporcion_7, [Cantidad_Descontar_Proporcion_8] = @Cantidad_Descontar_Proporcion_8, [Cantidad_Descontar_Proporcion_9] = @Cantidad_Descontar_Proporcion_9, [Descripcion_Proporcion_2] = @Descripcion_Proporcion_2, [Descripcion_Proporcion_3] = @Descripcion_Proporcion_3, [Descripcion_Proporcion_4] = @Descripcion_Proporcion_4, [Descripcion_Proporcion_5] = @Descripcion_Proporcion_5, [Descripcion_Proporcion_6] = @Descripcion_Proporcion_6, [Descripcion_Proporcion_7] = @Descripcion_Proporcion_7, [Descripcion_Proporcion_8] = @Descripcion_Proporcion_8, [Descripcion_Proporcion_9] = @Descripcion_Proporcion_9, [PVP1_Proporcion_2] = @PVP1_Proporcion_2, [PVP1_Proporcion_3] = @PVP1_Proporcion_3, [PVP1_Proporcion_4] = @PVP1_Proporcion_4, [PVP1_Proporcion_5] = @PVP1_Proporcion_5, [PVP1_Proporcion_6] = @PVP1_Proporcion_6, [PVP1_Proporcion_7] = @PVP1_Proporcion_7, [PVP1_Proporcion_8] = @PVP1_Proporcion_8, [PVP1_Proporcion_9] = @PVP1_Proporcion_9, [PVP2_Proporcion_2] = @PVP2_Proporcion_2, [PVP2_Proporcion_3] = @PVP2_Proporcion_3, [PVP2_Proporcion_4] = @PVP2_Proporcion_4, [PVP2_Proporcion_5] = @PVP2_Proporcion_5, [PVP2_Proporcion_6] = @PVP2_Proporcion_6, [PVP2_Proporcion_7] = @PVP2_Proporcion_7, [PVP2_Proporcion_8] = @PVP2_Proporcion_8, [PVP2_Proporcion_9] = @PVP2_Proporcion_9, [PVP3_Proporcion_2] = @PVP3_Proporcion_2, [PVP3_Proporcion_3] = @PVP3_Proporcion_3, [PVP3_Proporcion_4] = @PVP3_Proporcion_4, [PVP3_Proporcion_5] = @PVP3_Proporcion_5, [PVP3_Proporcion_6] = @PVP3_Proporcion_6, [PVP3_Proporcion_7] = @PVP3_Proporcion_7, [PVP3_Proporcion_8] = @PVP3_Proporcion_8, [PVP3_Proporcion_9] = @PVP3_Proporcion_9, [PVP4_Proporcion_2] = @PVP4_Proporcion_2, [PVP4_Proporcion_3] = @PVP4_Proporcion_3, [PVP4_Proporcion_4] = @PVP4_Proporcion_4, [PVP4_Proporcion_5] = @PVP4_Proporcion_5, [PVP4_Proporcion_6] = @PVP4_Proporcion_6, [PVP4_Proporcion_7] = @PVP4_Proporcion_7, [PVP4_Proporcion_8] = @PVP4_Proporcion_8, [PVP4_Proporcion_9] = @PVP4_Proporcion_9, [PVP5_Proporcion_2] = @PVP5_Proporcion_2, [PVP5_Proporcion_3] = @PVP5_Proporcion_3, [PVP5_Proporcion_4] = @PVP5_Proporcion_4, [PVP5_Proporcion_5] = @PVP5_Proporcion_5, [PVP5_Proporcion_6] = @PVP5_Proporcion_6, [PVP5_Proporcion_7] = @PVP5_Proporcion_7, [PVP5_Proporcion_8] = @PVP5_Proporcion_8, [PVP5_Proporcion_9] = @PVP5_Proporcion_9, [PLU_Descontar_Proporcion_2] = @PLU_Descontar_Proporcion_2, [PLU_Descontar_Proporcion_3] = @PLU_Descontar_Proporcion_3, [PLU_Descontar_Proporcion_4] = @PLU_Descontar_Proporcion_4, [PLU_Descontar_Proporcion_5] = @PLU_Descontar_Proporcion_5, [PLU_Descontar_Proporcion_6] = @PLU_Descontar_Proporcion_6, [PLU_Descontar_Proporcion_7] = @PLU_Descontar_Proporcion_7, [PLU_Descontar_Proporcion_8] = @PLU_Descontar_Proporcion_8, [PLU_Descontar_Proporcion_9] = @PLU_Descontar_Proporcion_9, [Cod_Perfil_Comentario] = @Cod_Perfil_Comentario, [Activar_Coment_Auto] = @Activar_Coment_Auto, [Combinable] = @Combinable, [Descripcion_Combinado] = @Descripcion_Combinado, [Precio_Base_Combinado_1] = @Precio_Base_Combinado_1, [Precio_Base_Combinado_2] = @Precio_Base_Combinado_2, [Precio_Base_Combinado_3] = @Precio_Base_Combinado_3, [Precio_Base_Combinado_4] = @Precio_Base_Combinado_4, [Precio_Base_Combinado_5] = @Precio_Base_Combinado_5, [Precio_Aux_Combinado_1] = @Precio_Aux_Combinado_1, [Precio_Aux_Combinado_2] = @Precio_Aux_Combinado_2, [Precio_Aux_Combinado_3] = @Precio_Aux_Combinado_3, [Precio_Aux_Combinado_4] = @Precio_Aux_Combinado_4, [Precio_Aux_Combinado_5] = @Precio_Aux_Combinado_5, [Activar_Siempre_Combinado] = @Activar_Siempre_Combinado, [Obligatoriedad_Combinado] = @Obligatoriedad_Combinado, [Tipo_Asociacion_Combinado] = @Tipo_Asociacion_Combinado, [Depto_Asoc_Combinado] = @Depto_Asoc_Combinado, [Maxipantalla_Asoc_Combinado] = @Maxipantalla_Asoc_Combinado, [Articulo_Con_Puntos] = @Articulo_Con_Puntos, [Puntos_Extras] = @Puntos_Extras, [Puntos_Por_Cada_X_Importe] = @Puntos_Por_Cada_X_Importe, [Puntos_Regalar_Y_Puntos] = @Puntos_Regalar_Y_Puntos, [Articulo_Regalo] = @Articulo_Regalo, [Puntos_Necesarios_Art_Regalo] = @Puntos_Necesarios_Art_Regalo, [Precio_Modificable] = @Precio_Modificable, [SDO_Aplicar_x_Unidades] = @SDO_Aplicar_x_Unidades, [SDO_Depar_Aplicar] = @SDO_Depar_Aplicar, [SDO_Desc_Texto_Oferta] = @SDO_Desc_Texto_Oferta, [SDO_Plu_Aplicar] = @SDO_Plu_Aplicar, [SDO_Por_Cada_Unidad] = @SDO_Por_Cada_Unidad, [SDO_Tipo_Aplicar] = @SDO_Tipo_Aplicar, [SDO_Tipo_Precio_Aplicar] = @SDO_Tipo_Precio_Aplicar, [Activar_Coste_Manual_En_Ventas] = @Activar_Coste_Manual_En_Ventas, [Coste_Manual] = @Coste_Manual, [Fecha_Inicial_Oferta] = @Fecha_Inicial_Oferta, [Fecha_Final_Oferta] = @Fecha_Final_Oferta, [Tipo_Oferta_Activa] = @Tipo_Oferta_Activa, [Oferta1_Precio] = @Oferta1_Precio, [Oferta1_Dto] = @Oferta1_Dto, [Oferta2_Cada_x_Uds] = @Oferta2_Cada_x_Uds, [Oferta2_x_Uds_Regalo] = @Oferta2_x_Uds_Regalo, [Oferta2_Plu_Regalo] = @Oferta2_Plu_Regalo, [Oferta2_Descrip_Regalo] = @Oferta2_Descrip_Regalo, [Oferta3_Primeras_x_Uds] = @Oferta3_Primeras_x_Uds, [Oferta3_TipoPrecio_Primeras] = @Oferta3_TipoPrecio_Primeras, [Oferta3_Precio_Primeras] = @Oferta3_Precio_Primeras, [Oferta3_Siguientes_x_Uds] = @Oferta3_Siguientes_x_Uds, [Oferta3_Precio_Siguientes] = @Oferta3_Precio_Siguientes, [Oferta4_Cada_x_Uds] = @Oferta4_Cada_x_Uds, [Oferta4_Precio] = @Oferta4_Precio, [ArticuloModificado] = @ArticuloModificado, [Tara] = @Tara, [Aplicar_Precio_PorTyc] = @Aplicar_Precio_PorTyc, [Articulo_ConRebajas] = @Articulo_ConRebajas, [Articulo_Visible_EnTpv] = @Articulo_Visible_EnTpv, [Dto_Rebajas_1] = @Dto_Rebajas_1, [Dto_Rebajas_2] = @Dto_Rebajas_2, [Dto_Rebajas_3] = @Dto_Rebajas_3, [Precio_Rebajas_1] = @Precio_Rebajas_1, [Precio_Rebajas_2] = @Precio_Rebajas_2, [Precio_Rebajas_3] = @Precio_Rebajas_3, [Oferta5_Desde_x_Uds_1] = @Oferta5_Desde_x_Uds_1, [Oferta5_Hasta_x_Uds_1] = @Oferta5_Hasta_x_Uds_1, [Oferta5_Precio_1] = @Oferta5_Precio_1, [Oferta5_Descuento_1] = @Oferta5_Descuento_1, [Oferta5_Desde_x_Uds_2] = @Oferta5_Desde_x_Uds_2, [Oferta5_Hasta_x_Uds_2] = @Oferta5_Hasta_x_Uds_2, [Oferta5_Precio_2] = @Oferta5_Precio_2, [Oferta5_Descuento_2] = @Oferta5_Descuento_2, [Oferta5_Desde_x_Uds_3] = @Oferta5_Desde_x_Uds_3, [Oferta5_Hasta_x_Uds_3] = @Oferta5_Hasta_x_Uds_3, [Oferta5_Precio_3] = @Oferta5_Precio_3, [Oferta5_Descuento_3] = @Oferta5_Descuento_3, [Oferta5_Desde_x_Uds_4] = @Oferta5_Desde_x_Uds_4, [Oferta5_Hasta_x_Uds_4] = @Oferta5_Hasta_x_Uds_4, [Oferta5_Precio_4] = @Oferta5_Precio_4, [Oferta5_Descuento_4] = @Oferta5_Descuento_4, [CodigoAsocSugerencias] = @CodigoAsocSugerencias, [Prefijo_Texto_Oferta] = @Prefijo_Texto_Oferta, [Dto1] = @Dto1, [Dto2] = @Dto2, [Dto3] = @Dto3, [Dto4] = @Dto4, [Dto5] = @Dto5, [AplicarDtosDelArticuloEn_Proporciones] = @AplicarDtosDelArticuloEn_Proporciones, [AplicarDtosDelArticuloEn_Combinados] = @AplicarDtosDelArticuloEn_Combinados, [Oferta2_Dep_Regalo] = @Oferta2_Dep_Regalo, [NO_VenderComoInvitacion] = @NO_VenderComoInvitacion, [Oferta2_TipoPrecio_Primeras] = @Oferta2_TipoPrecio_Primeras, [Producto_Servicio] = @Producto_Servicio, [RegimenIvaForzado] = @RegimenIvaForzado WHERE (([Perfil] = @Original_Perfil) AND ([Linea] = @Original_Linea) AND ([Cod_Articulo] = @Original_Cod_Articulo) AND ([Posicion_Pantalla] = @Original_Posicion_Pantalla) AND ([Descripcion] = @Original_Descripcion) AND ([Cod_Depto_Venta] = @Original_Cod_Depto_Venta) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Descripcion_Abreviada] = @Original_Descripcion_Abreviada) AND ([Descripcion_Ticket] = @Original_Descripcion_Ticket) AND ([Descripcion_Display] = @Original_Descripcion_Display) AND ([Descripcion_Cocina] = @Original_Descripcion_Cocina) AND ([Descripcion_Graf_Lin_1] = @Original_Descripcion_Graf_Lin_1) AND ([Descripcion_Graf_Lin_2] = @Original_Descripcion_Graf_Lin_2) AND ([Descripcion_Graf_Lin_3] = @Original_Descripcion_Graf_Lin_3) AND ([Color_Fondo] = @Original_Color_Fondo) AND ([Color_Letra] = @Original_Color_Letra) AND ([Cod_Iva_Venta] = @Original_Cod_Iva_Venta) AND ([Impresoras_Aux] = @Original_Impresoras_Aux) AND ([Vendible] = @Original_Vendible) AND ([Descripcion_Libre] = @Original_Descripcion_Libre) AND ([Confimacion_Precio] = @Original_Confimacion_Precio) AND ([Es_Peso] = @Original_Es_Peso) AND ([Comisionable] = @Original_Comisionable) AND ([Articulo_Dos_Por_Uno] = @Original_Articulo_Dos_Por_Uno) AND ([No_Imprimir_Ticket_Si_Valor_Cero] = @Original_No_Imprimir_Ticket_Si_Valor_Cero) AND ([No_Avisar_Si_Precio_O_Unid_Cero] = @Original_No_Avisar_Si_Precio_O_Unid_Cero) AND ([Avisar_Modif_Precio_Peso] = @Original_Avisar_Modif_Precio_Peso) AND ([PVP1] = @Original_PVP1) AND ([PVP2] = @Original_PVP2) AND ([PVP3] = @Original_PVP3) AND ([PVP4] = @Original_PVP4) AND ([PVP5] = @Original_PVP5) AND ([Comision1] = @Original_Comision1) AND ([Comision2] = @Original_Comision2) AND ([Comision3] = @Original_Comision3) AND ([Comision4] = @Original_Comision4) AND ([Comision5] = @Original_Comision5) AND ([Descripcion_Proporcion_1] = @Original_Descripcion_Proporcion_1) AND ([Activar_Proporcion_2] = @Original_Activar_Proporcion_2) AND ([Activar_Proporcion_3] = @Original_Activar_Proporcion_3) AND ([Activar_Proporcion_4] = @Original_Activar_Proporcion_4) AND ([Activar_Proporcion_5] = @Original_Activar_Proporcion_5) AND ([Activar_Proporcion_6] = @Original_Activar_Proporcion_6) AND ([Activar_Proporcion_7] = @Original_Activar_Proporcion_7) AND ([Activar_Proporcion_8] = @Original_Activar_Proporcion_8) AND ([Activar_Proporcion_9] = @Original_Activar_Proporcion_9) AND ([Cantidad_Descontar_Proporcion_2] = @Original_Cantidad_Descontar_Proporcion_2) AND ([Cantidad_Descontar_Proporcion_3] = @Original_Cantidad_Descontar_Proporcion_3) AND ([Cantidad_Descontar_Proporcion_4] = @Original_Cantidad_Descontar_Proporcion_4) AND ([Cantidad_Descontar_Proporcion_5] = @Original_Cantidad_Descontar_Proporcion_5) AND ([Cantidad_Descontar_Proporcion_6] = @Original_Cantidad_Descontar_Proporcion_6) AND ([Cantidad_Descontar_Proporcion_7] = @Original_Cantidad_Descontar_Proporcion_7) AND ([Cantidad_Descontar_Proporcion_8] = @Original_Cantidad_Descontar_Proporcion_8) AND ([Cantidad_Descontar_Proporcion_9] = @Original_Cantidad_Descontar_Proporcion_9) AND ([Descripcion_Proporcion_2] = @Original_Descripcion_Proporcion_2) AND ([Descripcion_Proporcion_3] = @Original_Descripcion_Proporcion_3) AND ([Descripcion_Proporcion_4] = @Original_Descripcion_Proporcion_4) AND ([Descripcion_Proporcion_5] = @Original_Descripcion_Proporcion_5) AND ([Descripcion_Proporcion_6] = @Original_Descripcion_Proporcion_6) AND ([Descripcion_Proporcion_7] = @Original_Descripcion_Proporcion_7) AND ([Descripcion_Proporcion_8] = @Original_Descripcion_Proporcion_8) AND ([Descripcion_Proporcion_9] = @Original_Descripcion_Proporcion_9) AND ([PVP1_Proporcion_2] = @Original_PVP1_Proporcion_2) AND ([PVP1_Proporcion_3] = @Original_PVP1_Proporcion_3) AND ([PVP1_Proporcion_4] = @Original_PVP1_Proporcion_4) AND ([PVP1_Proporcion_5] = @Original_PVP1_Proporcion_5) AND ([PVP1_Proporcion_6] = @Original_PVP1_Proporcion_6) AND ([PVP1_Proporcion_7] = @Original_PVP1_Proporcion_7) AND ([PVP1_Proporcion_8] = @Original_PVP1_Proporcion_8) AND ([PVP1_Proporcion_9] = @Original_PVP1_Proporcion_9) AND ([PVP2_Proporcion_2] = @Original_PVP2_Proporcion_2) AND ([PVP2_Proporcion_3] = @Original_PVP2_Proporcion_3) AND ([PVP2_Proporcion_4] = @Original_PVP2_Proporcion_4) AND ([PVP2_Proporcion_5] = @Original_PVP2_Proporcion_5) AND ([PVP2_Proporcion_6] = @Original_PVP2_Proporcion_6) AND ([PVP2_Proporcion_7] = @Original_PVP2_Proporcion_7) AND ([PVP2_Proporcion_8] = @Original_PVP2_Proporcion_8) AND ([PVP2_Proporcion_9] = @Original_PVP2_Proporcion_9) AND ([PVP3_Proporcion_2] = @Original_PVP3_Proporcion_2) AND ([PVP3_Proporcion_3] = @Original_PVP3_Proporcion_3) AND ([PVP3_Proporcion_4] = @Original_PVP3_Proporcion_4) AND ([PVP3_Proporcion_5] = @Original_PVP3_Proporcion_5) AND ([PVP3_Proporcion_6] = @Original_PVP3_Proporcion_6) AND ([PVP3_Proporcion_7] = @Original_PVP3_Proporcion_7) AND ([PVP3_Proporcion_8] = @Original_PVP3_Proporcion_8) AND ([PVP3_Proporcion_9] = @Original_PVP3_Proporcion_9) AND ([PVP4_Proporcion_2] = @Original_PVP4_Proporcion_2) AND ([PVP4_Proporcion_3] = @Original_PVP4_Proporcion_3) AND ([PVP4_Proporcion_4] = @Original_PVP4_Proporcion_4) AND ([PVP4_Proporcion_5] = @Original_PVP4_Proporcion_5) AND ([PVP4_Proporcion_6] = @Original_PVP4_Proporcion_6) AND ([PVP4_Proporcion_7] = @Original_PVP4_Proporcion_7) AND ([PVP4_Proporcion_8] = @Original_PVP4_Proporcion_8) AND ([PVP4_Proporcion_9] = @Original_PVP4_Proporcion_9) AND ([PVP5_Proporcion_2] = @Original_PVP5_Proporcion_2) AND ([PVP5_Proporcion_3] = @Original_PVP5_Proporcion_3) AND ([PVP5_Proporcion_4] = @Original_PVP5_Proporcion_4) AND ([PVP5_Proporcion_5] = @Original_PVP5_Proporcion_5) AND ([PVP5_Proporcion_6] = @Original_PVP5_Proporcion_6) AND ([PVP5_Proporcion_7] = @Original_PVP5_Proporcion_7) AND ([PVP5_Proporcion_8] = @Original_PVP5_Proporcion_8) AND ([PVP5_Proporcion_9] = @Original_PVP5_Proporcion_9) AND ([PLU_Descontar_Proporcion_2] = @Original_PLU_Descontar_Proporcion_2) AND ([PLU_Descontar_Proporcion_3] = @Original_PLU_Descontar_Proporcion_3) AND ([PLU_Descontar_Proporcion_4] = @Original_PLU_Descontar_Proporcion_4) AND ([PLU_Descontar_Proporcion_5] = @Original_PLU_Descontar_Proporcion_5) AND ([PLU_Descontar_Proporcion_6] = @Original_PLU_Descontar_Proporcion_6) AND ([PLU_Descontar_Proporcion_7] = @Original_PLU_Descontar_Proporcion_7) AND ([PLU_Descontar_Proporcion_8] = @Original_PLU_Descontar_Proporcion_8) AND ([PLU_Descontar_Proporcion_9] = @Original_PLU_Descontar_Proporcion_9) AND ([Cod_Perfil_Comentario] = @Original_Cod_Perfil_Comentario) AND ([Activar_Coment_Auto] = @Original_Activar_Coment_Auto) AND ([Combinable] = @Original_Combinable) AND ([Descripcion_Combinado] = @Original_Descripcion_Combinado) AND ([Precio_Base_Combinado_1] = @Original_Precio_Base_Combinado_1) AND ([Precio_Base_Combinado_2] = @Original_Precio_Base_Combinado_2) AND ([Precio_Base_Combinado_3] = @Original_Precio_Base_Combinado_3) AND ([Precio_Base_Combinado_4] = @Original_Precio_Base_Combinado_4) AND ([Precio_Base_Combinado_5] = @Original_Precio_Base_Combinado_5) AND ([Precio_Aux_Combinado_1] = @Original_Precio_Aux_Combinado_1) AND ([Precio_Aux_Combinado_2] = @Original_Precio_Aux_Combinado_2) AND ([Precio_Aux_Combinado_3] = @Original_Precio_Aux_Combinado_3) AND ([Precio_Aux_Combinado_4] = @Original_Precio_Aux_Combinado_4) AND ([Precio_Aux_Combinado_5] = @Original_Precio_Aux_Combinado_5) AND ([Activar_Siempre_Combinado] = @Original_Activar_Siempre_Combinado) AND ([Obligatoriedad_Combinado] = @Original_Obligatoriedad_Combinado) AND ([Tipo_Asociacion_Combinado] = @Original_Tipo_Asociacion_Combinado) AND ([Depto_Asoc_Combinado] = @Original_Depto_Asoc_Combinado) AND ([Maxipantalla_Asoc_Combinado] = @Original_Maxipantalla_Asoc_Combinado) AND ([Articulo_Con_Puntos] = @Original_Articulo_Con_Puntos) AND ([Puntos_Extras] = @Original_Puntos_Extras) AND ([Puntos_Por_Cada_X_Importe] = @Original_Puntos_Por_Cada_X_Importe) AND ([Puntos_Regalar_Y_Puntos] = @Original_Puntos_Regalar_Y_Puntos) AND ([Articulo_Regalo] = @Original_Articulo_Regalo) AND ([Puntos_Necesarios_Art_Regalo] = @Original_Puntos_Necesarios_Art_Regalo) AND ([Precio_Modificable] = @Original_Precio_Modificable) AND ([SDO_Aplicar_x_Unidades] = @Original_SDO_Aplicar_x_Unidades) AND ([SDO_Depar_Aplicar] = @Original_SDO_Depar_Aplicar) AND ([SDO_Desc_Texto_Oferta] = @Original_SDO_Desc_Texto_Oferta) AND ([SDO_Plu_Aplicar] = @Original_SDO_Plu_Aplicar) AND ([SDO_Por_Cada_Unidad] = @Original_SDO_Por_Cada_Unidad) AND ([SDO_Tipo_Aplicar] = @Original_SDO_Tipo_Aplicar) AND ([SDO_Tipo_Precio_Aplicar] = @Original_SDO_Tipo_Precio_Aplicar) AND ([Activar_Coste_Manual_En_Ventas] = @Original_Activar_Coste_Manual_En_Ventas) AND ([Coste_Manual] = @Original_Coste_Manual) AND ([Fecha_Inicial_Oferta] = @Original_Fecha_Inicial_Oferta) AND ([Fecha_Final_Oferta] = @Original_Fecha_Final_Oferta) AND ([Tipo_Oferta_Activa] = @Original_Tipo_Oferta_Activa) AND ([Oferta1_Precio] = @Original_Oferta1_Precio) AND ([Oferta1_Dto] = @Original_Oferta1_Dto) AND ([Oferta2_Cada_x_Uds] = @Original_Oferta2_Cada_x_Uds) AND ([Oferta2_x_Uds_Regalo] = @Original_Oferta2_x_Uds_Regalo) AND ([Oferta2_Plu_Regalo] = @Original_Oferta2_Plu_Regalo) AND ([Oferta2_Descrip_Regalo] = @Original_Oferta2_Descrip_Regalo) AND ([Oferta3_Primeras_x_Uds] = @Original_Oferta3_Primeras_x_Uds) AND ([Oferta3_TipoPrecio_Primeras] = @Original_Oferta3_TipoPrecio_Primeras) AND ([Oferta3_Precio_Primeras] = @Original_Oferta3_Precio_Primeras) AND ([Oferta3_Siguientes_x_Uds] = @Original_Oferta3_Siguientes_x_Uds) AND ([Oferta3_Precio_Siguientes] = @Original_Oferta3_Precio_Siguientes) AND ([Oferta4_Cada_x_Uds] = @Original_Oferta4_Cada_x_Uds) AND ([Oferta4_Precio] = @Original_Oferta4_Precio) AND ([ArticuloModificado] = @Original_ArticuloModificado) AND ([Tara] = @Original_Tara) AND ([Aplicar_Precio_PorTyc] = @Original_Aplicar_Precio_PorTyc) AND ([Articulo_ConRebajas] = @Original_Articulo_ConRebajas) AND ([Articulo_Visible_EnTpv] = @Original_Articulo_Visible_EnTpv) AND ([Dto_Rebajas_1] = @Original_Dto_Rebajas_1) AND ([Dto_Rebajas_2] = @Original_Dto_Rebajas_2) AND ([Dto_Rebajas_3] = @Original_Dto_Rebajas_3) AND ([Precio_Rebajas_1] = @Original_Precio_Rebajas_1) AND ([Precio_Rebajas_2] = @Original_Precio_Rebajas_2) AND ([Precio_Rebajas_3] = @Original_Precio_Rebajas_3) AND ([Oferta5_Desde_x_Uds_1] = @Original_Oferta5_Desde_x_Uds_1) AND ([Oferta5_Hasta_x_Uds_1] = @Original_Oferta5_Hasta_x_Uds_1) AND ([Oferta5_Precio_1] = @Original_Oferta5_Precio_1) AND ([Oferta5_Descuento_1] = @Original_Oferta5_Descuento_1) AND ([Oferta5_Desde_x_Uds_2] = @Original_Oferta5_Desde_x_Uds_2) AND ([Oferta5_Hasta_x_Uds_2] = @Original_Oferta5_Hasta_x_Uds_2) AND ([Oferta5_Precio_2] = @Original_Oferta5_Precio_2) AND ([Oferta5_Descuento_2] = @Original_Oferta5_Descuento_2) AND ([Oferta5_Desde_x_Uds_3] = @Original_Oferta5_Desde_x_Uds_3) AND ([Oferta5_Hasta_x_Uds_3] = @Original_Oferta5_Hasta_x_Uds_3) AND ([Oferta5_Precio_3] = @Original_Oferta5_Precio_3) AND ([Oferta5_Descuento_3] = @Original_Oferta5_Descuento_3) AND ([Oferta5_Desde_x_Uds_4] = @Original_Oferta5_Desde_x_Uds_4) AND ([Oferta5_Hasta_x_Uds_4] = @Original_Oferta5_Hasta_x_Uds_4) AND ([Oferta5_Precio_4] = @Original_Oferta5_Precio_4) AND ([Oferta5_Descuento_4] = @Original_Oferta5_Descuento_4) AND ([CodigoAsocSugerencias] = @Original_CodigoAsocSugerencias) AND ([Prefijo_Texto_Oferta] = @Original_Prefijo_Texto_Oferta) AND ([Dto1] = @Original_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Dto3] = @Original_Dto3) AND ([Dto4] = @Original_Dto4) AND ([Dto5] = @Original_Dto5) AND ([AplicarDtosDelArticuloEn_Proporciones] = @Original_AplicarDtosDelArticuloEn_Proporciones) AND ([AplicarDtosDelArticuloEn_Combinados] = @Original_AplicarDtosDelArticuloEn_Combinados) AND ([Oferta2_Dep_Regalo] = @Original_Oferta2_Dep_Regalo) AND ([NO_VenderComoInvitacion] = @Original_NO_VenderComoInvitacion) AND ([Oferta2_TipoPrecio_Primeras] = @Original_Oferta2_TipoPrecio_Primeras) AND ([Producto_Servicio] = @Original_Producto_Servicio) AND ([RegimenIvaForzado] = @Original_RegimenIvaForzado))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Posicion_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Posicion_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Depto_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Depto_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Graf_Lin_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Graf_Lin_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Graf_Lin_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Iva_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresoras_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresoras_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vendible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vendible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Libre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Libre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Confimacion_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Confimacion_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisionable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisionable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Dos_Por_Uno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Dos_Por_Uno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Modif_Precio_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Modif_Precio_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Proporcion_9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Perfil_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Perfil_Comentario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Coment_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coment_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Combinable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Combinado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Base_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Aux_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Siempre_Combinado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Siempre_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatoriedad_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatoriedad_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Asociacion_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Asociacion_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Depto_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depto_Asoc_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Maxipantalla_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Maxipantalla_Asoc_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Con_Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Extras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Extras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Por_Cada_X_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Por_Cada_X_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalar_Y_Puntos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalar_Y_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Necesarios_Art_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Necesarios_Art_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Modificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Modificable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Aplicar_x_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Aplicar_x_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Depar_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Depar_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Desc_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Desc_Texto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Plu_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Plu_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Por_Cada_Unidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Por_Cada_Unidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Tipo_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SDO_Tipo_Precio_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Precio_Aplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Coste_Manual_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coste_Manual_En_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coste_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicial_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta_Activa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Activa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta1_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta1_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Cada_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_x_Uds_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_x_Uds_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Plu_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Plu_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Descrip_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Descrip_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Primeras_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Primeras_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Precio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Primeras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Siguientes_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Siguientes_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta3_Precio_Siguientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Siguientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta4_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Cada_x_Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta4_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArticuloModificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloModificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tara", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_Precio_PorTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Precio_PorTyc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_ConRebajas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_ConRebajas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Visible_EnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Visible_EnTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Desde_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Hasta_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Precio_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta5_Descuento_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAsocSugerencias", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAsocSugerencias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prefijo_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo_Texto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarDtosDelArticuloEn_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Combinados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_Dep_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Dep_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NO_VenderComoInvitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NO_VenderComoInvitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Oferta2_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Producto_Servicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Posicion_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Posicion_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Depto_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Depto_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Graf_Lin_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Graf_Lin_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Graf_Lin_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Graf_Lin_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Iva_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresoras_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresoras_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vendible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vendible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Libre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Libre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Confimacion_Precio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Confimacion_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisionable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisionable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Dos_Por_Uno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Dos_Por_Uno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Modif_Precio_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Modif_Precio_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comision5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Proporcion_9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion_9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Perfil_Comentario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Perfil_Comentario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Coment_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coment_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Combinable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Combinado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Base_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Base_Combinado_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Aux_Combinado_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Aux_Combinado_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Siempre_Combinado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Siempre_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatoriedad_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatoriedad_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Asociacion_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Asociacion_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Depto_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depto_Asoc_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Maxipantalla_Asoc_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Maxipantalla_Asoc_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Con_Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Extras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Extras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Por_Cada_X_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Por_Cada_X_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalar_Y_Puntos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalar_Y_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Necesarios_Art_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Necesarios_Art_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Modificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Modificable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Aplicar_x_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Aplicar_x_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Depar_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Depar_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Desc_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Desc_Texto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Plu_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Plu_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Por_Cada_Unidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Por_Cada_Unidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Tipo_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SDO_Tipo_Precio_Aplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SDO_Tipo_Precio_Aplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Coste_Manual_En_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Coste_Manual_En_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coste_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicial_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Oferta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta_Activa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Activa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta1_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta1_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta1_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Cada_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_x_Uds_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_x_Uds_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Plu_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Plu_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Descrip_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Descrip_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Primeras_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Primeras_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Precio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Primeras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Siguientes_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Siguientes_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta3_Precio_Siguientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta3_Precio_Siguientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta4_Cada_x_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Cada_x_Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta4_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta4_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArticuloModificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloModificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tara", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_Precio_PorTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Precio_PorTyc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_ConRebajas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_ConRebajas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Visible_EnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Visible_EnTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto_Rebajas_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Rebajas_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Rebajas_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Desde_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Desde_x_Uds_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Hasta_x_Uds_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Hasta_x_Uds_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Precio_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Precio_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta5_Descuento_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta5_Descuento_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAsocSugerencias", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAsocSugerencias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Prefijo_Texto_Oferta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo_Texto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Proporciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarDtosDelArticuloEn_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarDtosDelArticuloEn_Combinados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_Dep_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_Dep_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NO_VenderComoInvitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NO_VenderComoInvitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Oferta2_TipoPrecio_Primeras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Oferta2_TipoPrecio_Primeras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Producto_Servicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
    End Class
End Namespace

