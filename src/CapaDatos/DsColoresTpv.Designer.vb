Option Strict Off
Option Explicit On

' Typed DataSet DsColoresTpv: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsColoresTpv
    Inherits Global.System.Data.DataSet

    Private tableColoresTpv As ColoresTpvDataTable

    Private tableColoresTpv_Lineas As ColoresTpv_LineasDataTable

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
    Public ReadOnly Property ColoresTpv() As ColoresTpvDataTable
        Get
            Return Me.tableColoresTpv
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ColoresTpv_Lineas() As ColoresTpv_LineasDataTable
        Get
            Return Me.tableColoresTpv_Lineas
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
        Dim cln As DsColoresTpv = CType(MyBase.Clone,DsColoresTpv)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableColoresTpv = CType(MyBase.Tables("ColoresTpv"),ColoresTpvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColoresTpv) Is Nothing) Then
                Me.tableColoresTpv.InitVars
            End If
        End If
        Me.tableColoresTpv_Lineas = CType(MyBase.Tables("ColoresTpv_Lineas"),ColoresTpv_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColoresTpv_Lineas) Is Nothing) Then
                Me.tableColoresTpv_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsColoresTpv"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsColoresTpv.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableColoresTpv = New ColoresTpvDataTable()
        MyBase.Tables.Add(Me.tableColoresTpv)
        Me.tableColoresTpv_Lineas = New ColoresTpv_LineasDataTable()
        MyBase.Tables.Add(Me.tableColoresTpv_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ColoresTpvRowChangeEventHandler(ByVal sender As Object, ByVal e As ColoresTpvRowChangeEvent)

    Public Delegate Sub ColoresTpv_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As ColoresTpv_LineasRowChangeEvent)

    Partial Public Class ColoresTpvDataTable
        Inherits Global.System.Data.TypedTableBase(Of ColoresTpvRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnBordes3D As Global.System.Data.DataColumn

        Private columnColor_Fondo_Formulario As Global.System.Data.DataColumn

        Private columnColor_Fondo_ContenedorDepart As Global.System.Data.DataColumn

        Private columnColor_Fondo_ContenedorPLUs As Global.System.Data.DataColumn

        Private columnColor_Fondo_Maxipantalla As Global.System.Data.DataColumn

        Private columnColor_Fondo_Botonera As Global.System.Data.DataColumn

        Private columnColor_Calculadora_Fondo As Global.System.Data.DataColumn

        Private columnColor_Calculadora_PantallaFondo As Global.System.Data.DataColumn

        Private columnColor_Calculadora_PantallaTexto As Global.System.Data.DataColumn

        Private columnColor_Subtotal_Fondo As Global.System.Data.DataColumn

        Private columnColor_Subtotal_Texto As Global.System.Data.DataColumn

        Private columnColor_Opciones_Fondo As Global.System.Data.DataColumn

        Private columnColor_Opciones_Texto As Global.System.Data.DataColumn

        Private columnColor_LabelsInfo_Panel As Global.System.Data.DataColumn

        Private columnColor_LabelsInfo_Fondo As Global.System.Data.DataColumn

        Private columnColor_LabelsInfo_Texto As Global.System.Data.DataColumn

        Private columnColor_Comanda_Panel As Global.System.Data.DataColumn

        Private columnColor_ComandaInfo_Fondo As Global.System.Data.DataColumn

        Private columnColor_ComandaInfo_Texto As Global.System.Data.DataColumn

        Private columnColor_ComandaSubopcion_Fondo As Global.System.Data.DataColumn

        Private columnColor_ComandaSubopcion_Texto As Global.System.Data.DataColumn

        Private columnTamanyo_Letra_Comanda As Global.System.Data.DataColumn

        Private columnColor_GridComanda_TextoRow As Global.System.Data.DataColumn

        Private columnColor_GridComanda_FondoRow As Global.System.Data.DataColumn

        Private columnColor_GridComanda_FondoRowAlternate As Global.System.Data.DataColumn

        Private columnColor_GridComanda_FondoRowSelected As Global.System.Data.DataColumn

        Private columnColor_GridComanda_TextoRowSelected As Global.System.Data.DataColumn

        Private columnColor_GridComanda_TextoNivel As Global.System.Data.DataColumn

        Private columnColor_GridComanda_FondoNivel As Global.System.Data.DataColumn

        Private columnColor_GridComanda_TextoHeader As Global.System.Data.DataColumn

        Private columnColor_GridComanda_FondoHeader1 As Global.System.Data.DataColumn

        Private columnColor_GridComanda_FondoHeader2 As Global.System.Data.DataColumn

        Private columnColor_Comentarios_Panel As Global.System.Data.DataColumn

        Private columnColor_Comentarios_Titulo_Fondo As Global.System.Data.DataColumn

        Private columnColor_Comentarios_Titulo_Texto As Global.System.Data.DataColumn

        Private columnColor_Comentarios_ContenedorGrupos As Global.System.Data.DataColumn

        Private columnColor_Comentarios_ContenedorComent As Global.System.Data.DataColumn

        Private columnColor_GridComent_TextoRow As Global.System.Data.DataColumn

        Private columnColor_GridComent_FondoRow As Global.System.Data.DataColumn

        Private columnColor_GridComent_FondoRowAlternate As Global.System.Data.DataColumn

        Private columnColor_GridComent_FondoRowSelected As Global.System.Data.DataColumn

        Private columnColor_GridComent_TextoRowSelected As Global.System.Data.DataColumn

        Private columnColor_GridComent_TextoHeader As Global.System.Data.DataColumn

        Private columnColor_GridComent_FondoHeader1 As Global.System.Data.DataColumn

        Private columnColor_GridComent_FondoHeader2 As Global.System.Data.DataColumn

        Private columnColor_Suplementos_Panel As Global.System.Data.DataColumn

        Private columnColor_Suplementos_Titulo_Fondo As Global.System.Data.DataColumn

        Private columnColor_Suplementos_Titulo_Texto As Global.System.Data.DataColumn

        Private columnColor_Suplementos_Subtotal_Fondo As Global.System.Data.DataColumn

        Private columnColor_Suplementos_Subtotal_Texto As Global.System.Data.DataColumn

        Private columnColor_Suplementos_ContenedorGrupos As Global.System.Data.DataColumn

        Private columnColor_Suplementos_ContenedorSuplem As Global.System.Data.DataColumn

        Private columnColor_GridSuple_TextoRow As Global.System.Data.DataColumn

        Private columnColor_GridSuple_FondoRow As Global.System.Data.DataColumn

        Private columnColor_GridSuple_FondoRowAlternate As Global.System.Data.DataColumn

        Private columnColor_GridSuple_FondoRowSelected As Global.System.Data.DataColumn

        Private columnColor_GridSuple_TextoRowSelected As Global.System.Data.DataColumn

        Private columnColor_GridSuple_TextoHeader As Global.System.Data.DataColumn

        Private columnColor_GridSuple_FondoHeader1 As Global.System.Data.DataColumn

        Private columnColor_GridSuple_FondoHeader2 As Global.System.Data.DataColumn

        Private columnComandaApariencia_TipoLayout As Global.System.Data.DataColumn

        Private columnComandaApariencia_MostrarCabecera As Global.System.Data.DataColumn

        Private columnComandaApariencia_TamanyoFuenteDescripcion As Global.System.Data.DataColumn

        Private columnComandaApariencia_TamanyoFuente As Global.System.Data.DataColumn

        Private columnComandaLayoutSerializado As Global.System.Data.DataColumn

        Private columnColor_BordeTecla_ArticulosDepartamentos As Global.System.Data.DataColumn

        Private columnColor_BordeTecla_Comentarios As Global.System.Data.DataColumn

        Private columnColor_BordeTecla_Suplementos As Global.System.Data.DataColumn

        Private columnPorcentajeRadio_ArticulosDepartamentos As Global.System.Data.DataColumn

        Private columnPorcentajeRadio_Comentarios As Global.System.Data.DataColumn

        Private columnPorcentajeRadio_Suplementos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ColoresTpv"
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

        Public ReadOnly Property Bordes3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordes3D
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_FormularioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Formulario
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_ContenedorDepartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_ContenedorDepart
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_ContenedorPLUsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_ContenedorPLUs
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_MaxipantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Maxipantalla
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_BotoneraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Botonera
            End Get
        End Property

        Public ReadOnly Property Color_Calculadora_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Calculadora_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_Calculadora_PantallaFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Calculadora_PantallaFondo
            End Get
        End Property

        Public ReadOnly Property Color_Calculadora_PantallaTextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Calculadora_PantallaTexto
            End Get
        End Property

        Public ReadOnly Property Color_Subtotal_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Subtotal_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_Subtotal_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Subtotal_Texto
            End Get
        End Property

        Public ReadOnly Property Color_Opciones_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Opciones_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_Opciones_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Opciones_Texto
            End Get
        End Property

        Public ReadOnly Property Color_LabelsInfo_PanelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_LabelsInfo_Panel
            End Get
        End Property

        Public ReadOnly Property Color_LabelsInfo_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_LabelsInfo_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_LabelsInfo_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_LabelsInfo_Texto
            End Get
        End Property

        Public ReadOnly Property Color_Comanda_PanelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Comanda_Panel
            End Get
        End Property

        Public ReadOnly Property Color_ComandaInfo_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_ComandaInfo_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_ComandaInfo_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_ComandaInfo_Texto
            End Get
        End Property

        Public ReadOnly Property Color_ComandaSubopcion_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_ComandaSubopcion_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_ComandaSubopcion_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_ComandaSubopcion_Texto
            End Get
        End Property

        Public ReadOnly Property Tamanyo_Letra_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_Letra_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_TextoRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_TextoRow
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_FondoRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_FondoRow
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_FondoRowAlternateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_FondoRowAlternate
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_FondoRowSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_FondoRowSelected
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_TextoRowSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_TextoRowSelected
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_TextoNivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_TextoNivel
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_FondoNivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_FondoNivel
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_TextoHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_TextoHeader
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_FondoHeader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_FondoHeader1
            End Get
        End Property

        Public ReadOnly Property Color_GridComanda_FondoHeader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComanda_FondoHeader2
            End Get
        End Property

        Public ReadOnly Property Color_Comentarios_PanelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Comentarios_Panel
            End Get
        End Property

        Public ReadOnly Property Color_Comentarios_Titulo_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Comentarios_Titulo_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_Comentarios_Titulo_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Comentarios_Titulo_Texto
            End Get
        End Property

        Public ReadOnly Property Color_Comentarios_ContenedorGruposColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Comentarios_ContenedorGrupos
            End Get
        End Property

        Public ReadOnly Property Color_Comentarios_ContenedorComentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Comentarios_ContenedorComent
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_TextoRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_TextoRow
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_FondoRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_FondoRow
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_FondoRowAlternateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_FondoRowAlternate
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_FondoRowSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_FondoRowSelected
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_TextoRowSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_TextoRowSelected
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_TextoHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_TextoHeader
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_FondoHeader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_FondoHeader1
            End Get
        End Property

        Public ReadOnly Property Color_GridComent_FondoHeader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridComent_FondoHeader2
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_PanelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_Panel
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_Titulo_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_Titulo_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_Titulo_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_Titulo_Texto
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_Subtotal_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_Subtotal_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_Subtotal_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_Subtotal_Texto
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_ContenedorGruposColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_ContenedorGrupos
            End Get
        End Property

        Public ReadOnly Property Color_Suplementos_ContenedorSuplemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Suplementos_ContenedorSuplem
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_TextoRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_TextoRow
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_FondoRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_FondoRow
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_FondoRowAlternateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_FondoRowAlternate
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_FondoRowSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_FondoRowSelected
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_TextoRowSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_TextoRowSelected
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_TextoHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_TextoHeader
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_FondoHeader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_FondoHeader1
            End Get
        End Property

        Public ReadOnly Property Color_GridSuple_FondoHeader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_GridSuple_FondoHeader2
            End Get
        End Property

        Public ReadOnly Property ComandaApariencia_TipoLayoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandaApariencia_TipoLayout
            End Get
        End Property

        Public ReadOnly Property ComandaApariencia_MostrarCabeceraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandaApariencia_MostrarCabecera
            End Get
        End Property

        Public ReadOnly Property ComandaApariencia_TamanyoFuenteDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandaApariencia_TamanyoFuenteDescripcion
            End Get
        End Property

        Public ReadOnly Property ComandaApariencia_TamanyoFuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandaApariencia_TamanyoFuente
            End Get
        End Property

        Public ReadOnly Property ComandaLayoutSerializadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandaLayoutSerializado
            End Get
        End Property

        Public ReadOnly Property Color_BordeTecla_ArticulosDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_BordeTecla_ArticulosDepartamentos
            End Get
        End Property

        Public ReadOnly Property Color_BordeTecla_ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_BordeTecla_Comentarios
            End Get
        End Property

        Public ReadOnly Property Color_BordeTecla_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_BordeTecla_Suplementos
            End Get
        End Property

        Public ReadOnly Property PorcentajeRadio_ArticulosDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeRadio_ArticulosDepartamentos
            End Get
        End Property

        Public ReadOnly Property PorcentajeRadio_ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeRadio_Comentarios
            End Get
        End Property

        Public ReadOnly Property PorcentajeRadio_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeRadio_Suplementos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ColoresTpvRow
            Get
                Return CType(Me.Rows(index),ColoresTpvRow)
            End Get
        End Property

        Public Event ColoresTpvRowChanging As ColoresTpvRowChangeEventHandler

        Public Event ColoresTpvRowChanged As ColoresTpvRowChangeEventHandler

        Public Event ColoresTpvRowDeleting As ColoresTpvRowChangeEventHandler

        Public Event ColoresTpvRowDeleted As ColoresTpvRowChangeEventHandler

        Public Overloads Sub AddColoresTpvRow(ByVal row As ColoresTpvRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddColoresTpvRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Bordes3D As Boolean, ByVal Color_Fondo_Formulario As Integer, ByVal Color_Fondo_ContenedorDepart As Integer, ByVal Color_Fondo_ContenedorPLUs As Integer, ByVal Color_Fondo_Maxipantalla As Integer, ByVal Color_Fondo_Botonera As Integer, ByVal Color_Calculadora_Fondo As Integer, ByVal Color_Calculadora_PantallaFondo As Integer, ByVal Color_Calculadora_PantallaTexto As Integer, ByVal Color_Subtotal_Fondo As Integer, ByVal Color_Subtotal_Texto As Integer, ByVal Color_Opciones_Fondo As Integer, ByVal Color_Opciones_Texto As Integer, ByVal Color_LabelsInfo_Panel As Integer, ByVal Color_LabelsInfo_Fondo As Integer, ByVal Color_LabelsInfo_Texto As Integer, ByVal Color_Comanda_Panel As Integer, ByVal Color_ComandaInfo_Fondo As Integer, ByVal Color_ComandaInfo_Texto As Integer, ByVal Color_ComandaSubopcion_Fondo As Integer, ByVal Color_ComandaSubopcion_Texto As Integer, ByVal Tamanyo_Letra_Comanda As Decimal, ByVal Color_GridComanda_TextoRow As Integer, ByVal Color_GridComanda_FondoRow As Integer, ByVal Color_GridComanda_FondoRowAlternate As Integer, ByVal Color_GridComanda_FondoRowSelected As Integer, ByVal Color_GridComanda_TextoRowSelected As Integer, ByVal Color_GridComanda_TextoNivel As Integer, ByVal Color_GridComanda_FondoNivel As Integer, ByVal Color_GridComanda_TextoHeader As Integer, ByVal Color_GridComanda_FondoHeader1 As Integer, ByVal Color_GridComanda_FondoHeader2 As Integer, ByVal Color_Comentarios_Panel As Integer, ByVal Color_Comentarios_Titulo_Fondo As Integer, ByVal Color_Comentarios_Titulo_Texto As Integer, ByVal Color_Comentarios_ContenedorGrupos As Integer, ByVal Color_Comentarios_ContenedorComent As Integer, ByVal Color_GridComent_TextoRow As Integer, ByVal Color_GridComent_FondoRow As Integer, ByVal Color_GridComent_FondoRowAlternate As Integer, ByVal Color_GridComent_FondoRowSelected As Integer, ByVal Color_GridComent_TextoRowSelected As Integer, ByVal Color_GridComent_TextoHeader As Integer, ByVal Color_GridComent_FondoHeader1 As Integer, ByVal Color_GridComent_FondoHeader2 As Integer, ByVal Color_Suplementos_Panel As Integer, ByVal Color_Suplementos_Titulo_Fondo As Integer, ByVal Color_Suplementos_Titulo_Texto As Integer, ByVal Color_Suplementos_Subtotal_Fondo As Integer, ByVal Color_Suplementos_Subtotal_Texto As Integer, ByVal Color_Suplementos_ContenedorGrupos As Integer, ByVal Color_Suplementos_ContenedorSuplem As Integer, ByVal Color_GridSuple_TextoRow As Integer, ByVal Color_GridSuple_FondoRow As Integer, ByVal Color_GridSuple_FondoRowAlternate As Integer, ByVal Color_GridSuple_FondoRowSelected As Integer, ByVal Color_GridSuple_TextoRowSelected As Integer, ByVal Color_GridSuple_TextoHeader As Integer, ByVal Color_GridSuple_FondoHeader1 As Integer, ByVal Color_GridSuple_FondoHeader2 As Integer, ByVal ComandaApariencia_TipoLayout As Integer, ByVal ComandaApariencia_MostrarCabecera As Boolean, ByVal ComandaApariencia_TamanyoFuenteDescripcion As Decimal, ByVal ComandaApariencia_TamanyoFuente As Decimal, ByVal ComandaLayoutSerializado() As Byte, ByVal Color_BordeTecla_ArticulosDepartamentos As Integer, ByVal Color_BordeTecla_Comentarios As Integer, ByVal Color_BordeTecla_Suplementos As Integer, ByVal PorcentajeRadio_ArticulosDepartamentos As Integer, ByVal PorcentajeRadio_Comentarios As Integer, ByVal PorcentajeRadio_Suplementos As Integer) As ColoresTpvRow
            Dim rowColoresTpvRow As ColoresTpvRow = CType(Me.NewRow,ColoresTpvRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Bordes3D, Color_Fondo_Formulario, Color_Fondo_ContenedorDepart, Color_Fondo_ContenedorPLUs, Color_Fondo_Maxipantalla, Color_Fondo_Botonera, Color_Calculadora_Fondo, Color_Calculadora_PantallaFondo, Color_Calculadora_PantallaTexto, Color_Subtotal_Fondo, Color_Subtotal_Texto, Color_Opciones_Fondo, Color_Opciones_Texto, Color_LabelsInfo_Panel, Color_LabelsInfo_Fondo, Color_LabelsInfo_Texto, Color_Comanda_Panel, Color_ComandaInfo_Fondo, Color_ComandaInfo_Texto, Color_ComandaSubopcion_Fondo, Color_ComandaSubopcion_Texto, Tamanyo_Letra_Comanda, Color_GridComanda_TextoRow, Color_GridComanda_FondoRow, Color_GridComanda_FondoRowAlternate, Color_GridComanda_FondoRowSelected, Color_GridComanda_TextoRowSelected, Color_GridComanda_TextoNivel, Color_GridComanda_FondoNivel, Color_GridComanda_TextoHeader, Color_GridComanda_FondoHeader1, Color_GridComanda_FondoHeader2, Color_Comentarios_Panel, Color_Comentarios_Titulo_Fondo, Color_Comentarios_Titulo_Texto, Color_Comentarios_ContenedorGrupos, Color_Comentarios_ContenedorComent, Color_GridComent_TextoRow, Color_GridComent_FondoRow, Color_GridComent_FondoRowAlternate, Color_GridComent_FondoRowSelected, Color_GridComent_TextoRowSelected, Color_GridComent_TextoHeader, Color_GridComent_FondoHeader1, Color_GridComent_FondoHeader2, Color_Suplementos_Panel, Color_Suplementos_Titulo_Fondo, Color_Suplementos_Titulo_Texto, Color_Suplementos_Subtotal_Fondo, Color_Suplementos_Subtotal_Texto, Color_Suplementos_ContenedorGrupos, Color_Suplementos_ContenedorSuplem, Color_GridSuple_TextoRow, Color_GridSuple_FondoRow, Color_GridSuple_FondoRowAlternate, Color_GridSuple_FondoRowSelected, Color_GridSuple_TextoRowSelected, Color_GridSuple_TextoHeader, Color_GridSuple_FondoHeader1, Color_GridSuple_FondoHeader2, ComandaApariencia_TipoLayout, ComandaApariencia_MostrarCabecera, ComandaApariencia_TamanyoFuenteDescripcion, ComandaApariencia_TamanyoFuente, ComandaLayoutSerializado, Color_BordeTecla_ArticulosDepartamentos, Color_BordeTecla_Comentarios, Color_BordeTecla_Suplementos, PorcentajeRadio_ArticulosDepartamentos, PorcentajeRadio_Comentarios, PorcentajeRadio_Suplementos}
            rowColoresTpvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColoresTpvRow)
            Return rowColoresTpvRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ColoresTpvRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ColoresTpvRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ColoresTpvDataTable = CType(MyBase.Clone,ColoresTpvDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ColoresTpvDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnBordes3D = MyBase.Columns("Bordes3D")
            Me.columnColor_Fondo_Formulario = MyBase.Columns("Color_Fondo_Formulario")
            Me.columnColor_Fondo_ContenedorDepart = MyBase.Columns("Color_Fondo_ContenedorDepart")
            Me.columnColor_Fondo_ContenedorPLUs = MyBase.Columns("Color_Fondo_ContenedorPLUs")
            Me.columnColor_Fondo_Maxipantalla = MyBase.Columns("Color_Fondo_Maxipantalla")
            Me.columnColor_Fondo_Botonera = MyBase.Columns("Color_Fondo_Botonera")
            Me.columnColor_Calculadora_Fondo = MyBase.Columns("Color_Calculadora_Fondo")
            Me.columnColor_Calculadora_PantallaFondo = MyBase.Columns("Color_Calculadora_PantallaFondo")
            Me.columnColor_Calculadora_PantallaTexto = MyBase.Columns("Color_Calculadora_PantallaTexto")
            Me.columnColor_Subtotal_Fondo = MyBase.Columns("Color_Subtotal_Fondo")
            Me.columnColor_Subtotal_Texto = MyBase.Columns("Color_Subtotal_Texto")
            Me.columnColor_Opciones_Fondo = MyBase.Columns("Color_Opciones_Fondo")
            Me.columnColor_Opciones_Texto = MyBase.Columns("Color_Opciones_Texto")
            Me.columnColor_LabelsInfo_Panel = MyBase.Columns("Color_LabelsInfo_Panel")
            Me.columnColor_LabelsInfo_Fondo = MyBase.Columns("Color_LabelsInfo_Fondo")
            Me.columnColor_LabelsInfo_Texto = MyBase.Columns("Color_LabelsInfo_Texto")
            Me.columnColor_Comanda_Panel = MyBase.Columns("Color_Comanda_Panel")
            Me.columnColor_ComandaInfo_Fondo = MyBase.Columns("Color_ComandaInfo_Fondo")
            Me.columnColor_ComandaInfo_Texto = MyBase.Columns("Color_ComandaInfo_Texto")
            Me.columnColor_ComandaSubopcion_Fondo = MyBase.Columns("Color_ComandaSubopcion_Fondo")
            Me.columnColor_ComandaSubopcion_Texto = MyBase.Columns("Color_ComandaSubopcion_Texto")
            Me.columnTamanyo_Letra_Comanda = MyBase.Columns("Tamanyo_Letra_Comanda")
            Me.columnColor_GridComanda_TextoRow = MyBase.Columns("Color_GridComanda_TextoRow")
            Me.columnColor_GridComanda_FondoRow = MyBase.Columns("Color_GridComanda_FondoRow")
            Me.columnColor_GridComanda_FondoRowAlternate = MyBase.Columns("Color_GridComanda_FondoRowAlternate")
            Me.columnColor_GridComanda_FondoRowSelected = MyBase.Columns("Color_GridComanda_FondoRowSelected")
            Me.columnColor_GridComanda_TextoRowSelected = MyBase.Columns("Color_GridComanda_TextoRowSelected")
            Me.columnColor_GridComanda_TextoNivel = MyBase.Columns("Color_GridComanda_TextoNivel")
            Me.columnColor_GridComanda_FondoNivel = MyBase.Columns("Color_GridComanda_FondoNivel")
            Me.columnColor_GridComanda_TextoHeader = MyBase.Columns("Color_GridComanda_TextoHeader")
            Me.columnColor_GridComanda_FondoHeader1 = MyBase.Columns("Color_GridComanda_FondoHeader1")
            Me.columnColor_GridComanda_FondoHeader2 = MyBase.Columns("Color_GridComanda_FondoHeader2")
            Me.columnColor_Comentarios_Panel = MyBase.Columns("Color_Comentarios_Panel")
            Me.columnColor_Comentarios_Titulo_Fondo = MyBase.Columns("Color_Comentarios_Titulo_Fondo")
            Me.columnColor_Comentarios_Titulo_Texto = MyBase.Columns("Color_Comentarios_Titulo_Texto")
            Me.columnColor_Comentarios_ContenedorGrupos = MyBase.Columns("Color_Comentarios_ContenedorGrupos")
            Me.columnColor_Comentarios_ContenedorComent = MyBase.Columns("Color_Comentarios_ContenedorComent")
            Me.columnColor_GridComent_TextoRow = MyBase.Columns("Color_GridComent_TextoRow")
            Me.columnColor_GridComent_FondoRow = MyBase.Columns("Color_GridComent_FondoRow")
            Me.columnColor_GridComent_FondoRowAlternate = MyBase.Columns("Color_GridComent_FondoRowAlternate")
            Me.columnColor_GridComent_FondoRowSelected = MyBase.Columns("Color_GridComent_FondoRowSelected")
            Me.columnColor_GridComent_TextoRowSelected = MyBase.Columns("Color_GridComent_TextoRowSelected")
            Me.columnColor_GridComent_TextoHeader = MyBase.Columns("Color_GridComent_TextoHeader")
            Me.columnColor_GridComent_FondoHeader1 = MyBase.Columns("Color_GridComent_FondoHeader1")
            Me.columnColor_GridComent_FondoHeader2 = MyBase.Columns("Color_GridComent_FondoHeader2")
            Me.columnColor_Suplementos_Panel = MyBase.Columns("Color_Suplementos_Panel")
            Me.columnColor_Suplementos_Titulo_Fondo = MyBase.Columns("Color_Suplementos_Titulo_Fondo")
            Me.columnColor_Suplementos_Titulo_Texto = MyBase.Columns("Color_Suplementos_Titulo_Texto")
            Me.columnColor_Suplementos_Subtotal_Fondo = MyBase.Columns("Color_Suplementos_Subtotal_Fondo")
            Me.columnColor_Suplementos_Subtotal_Texto = MyBase.Columns("Color_Suplementos_Subtotal_Texto")
            Me.columnColor_Suplementos_ContenedorGrupos = MyBase.Columns("Color_Suplementos_ContenedorGrupos")
            Me.columnColor_Suplementos_ContenedorSuplem = MyBase.Columns("Color_Suplementos_ContenedorSuplem")
            Me.columnColor_GridSuple_TextoRow = MyBase.Columns("Color_GridSuple_TextoRow")
            Me.columnColor_GridSuple_FondoRow = MyBase.Columns("Color_GridSuple_FondoRow")
            Me.columnColor_GridSuple_FondoRowAlternate = MyBase.Columns("Color_GridSuple_FondoRowAlternate")
            Me.columnColor_GridSuple_FondoRowSelected = MyBase.Columns("Color_GridSuple_FondoRowSelected")
            Me.columnColor_GridSuple_TextoRowSelected = MyBase.Columns("Color_GridSuple_TextoRowSelected")
            Me.columnColor_GridSuple_TextoHeader = MyBase.Columns("Color_GridSuple_TextoHeader")
            Me.columnColor_GridSuple_FondoHeader1 = MyBase.Columns("Color_GridSuple_FondoHeader1")
            Me.columnColor_GridSuple_FondoHeader2 = MyBase.Columns("Color_GridSuple_FondoHeader2")
            Me.columnComandaApariencia_TipoLayout = MyBase.Columns("ComandaApariencia_TipoLayout")
            Me.columnComandaApariencia_MostrarCabecera = MyBase.Columns("ComandaApariencia_MostrarCabecera")
            Me.columnComandaApariencia_TamanyoFuenteDescripcion = MyBase.Columns("ComandaApariencia_TamanyoFuenteDescripcion")
            Me.columnComandaApariencia_TamanyoFuente = MyBase.Columns("ComandaApariencia_TamanyoFuente")
            Me.columnComandaLayoutSerializado = MyBase.Columns("ComandaLayoutSerializado")
            Me.columnColor_BordeTecla_ArticulosDepartamentos = MyBase.Columns("Color_BordeTecla_ArticulosDepartamentos")
            Me.columnColor_BordeTecla_Comentarios = MyBase.Columns("Color_BordeTecla_Comentarios")
            Me.columnColor_BordeTecla_Suplementos = MyBase.Columns("Color_BordeTecla_Suplementos")
            Me.columnPorcentajeRadio_ArticulosDepartamentos = MyBase.Columns("PorcentajeRadio_ArticulosDepartamentos")
            Me.columnPorcentajeRadio_Comentarios = MyBase.Columns("PorcentajeRadio_Comentarios")
            Me.columnPorcentajeRadio_Suplementos = MyBase.Columns("PorcentajeRadio_Suplementos")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnBordes3D = New Global.System.Data.DataColumn("Bordes3D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordes3D)
            Me.columnColor_Fondo_Formulario = New Global.System.Data.DataColumn("Color_Fondo_Formulario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Formulario)
            Me.columnColor_Fondo_ContenedorDepart = New Global.System.Data.DataColumn("Color_Fondo_ContenedorDepart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_ContenedorDepart)
            Me.columnColor_Fondo_ContenedorPLUs = New Global.System.Data.DataColumn("Color_Fondo_ContenedorPLUs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_ContenedorPLUs)
            Me.columnColor_Fondo_Maxipantalla = New Global.System.Data.DataColumn("Color_Fondo_Maxipantalla", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Maxipantalla)
            Me.columnColor_Fondo_Botonera = New Global.System.Data.DataColumn("Color_Fondo_Botonera", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Botonera)
            Me.columnColor_Calculadora_Fondo = New Global.System.Data.DataColumn("Color_Calculadora_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Calculadora_Fondo)
            Me.columnColor_Calculadora_PantallaFondo = New Global.System.Data.DataColumn("Color_Calculadora_PantallaFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Calculadora_PantallaFondo)
            Me.columnColor_Calculadora_PantallaTexto = New Global.System.Data.DataColumn("Color_Calculadora_PantallaTexto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Calculadora_PantallaTexto)
            Me.columnColor_Subtotal_Fondo = New Global.System.Data.DataColumn("Color_Subtotal_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Subtotal_Fondo)
            Me.columnColor_Subtotal_Texto = New Global.System.Data.DataColumn("Color_Subtotal_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Subtotal_Texto)
            Me.columnColor_Opciones_Fondo = New Global.System.Data.DataColumn("Color_Opciones_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Opciones_Fondo)
            Me.columnColor_Opciones_Texto = New Global.System.Data.DataColumn("Color_Opciones_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Opciones_Texto)
            Me.columnColor_LabelsInfo_Panel = New Global.System.Data.DataColumn("Color_LabelsInfo_Panel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_LabelsInfo_Panel)
            Me.columnColor_LabelsInfo_Fondo = New Global.System.Data.DataColumn("Color_LabelsInfo_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_LabelsInfo_Fondo)
            Me.columnColor_LabelsInfo_Texto = New Global.System.Data.DataColumn("Color_LabelsInfo_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_LabelsInfo_Texto)
            Me.columnColor_Comanda_Panel = New Global.System.Data.DataColumn("Color_Comanda_Panel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Comanda_Panel)
            Me.columnColor_ComandaInfo_Fondo = New Global.System.Data.DataColumn("Color_ComandaInfo_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_ComandaInfo_Fondo)
            Me.columnColor_ComandaInfo_Texto = New Global.System.Data.DataColumn("Color_ComandaInfo_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_ComandaInfo_Texto)
            Me.columnColor_ComandaSubopcion_Fondo = New Global.System.Data.DataColumn("Color_ComandaSubopcion_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_ComandaSubopcion_Fondo)
            Me.columnColor_ComandaSubopcion_Texto = New Global.System.Data.DataColumn("Color_ComandaSubopcion_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_ComandaSubopcion_Texto)
            Me.columnTamanyo_Letra_Comanda = New Global.System.Data.DataColumn("Tamanyo_Letra_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_Letra_Comanda)
            Me.columnColor_GridComanda_TextoRow = New Global.System.Data.DataColumn("Color_GridComanda_TextoRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_TextoRow)
            Me.columnColor_GridComanda_FondoRow = New Global.System.Data.DataColumn("Color_GridComanda_FondoRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_FondoRow)
            Me.columnColor_GridComanda_FondoRowAlternate = New Global.System.Data.DataColumn("Color_GridComanda_FondoRowAlternate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_FondoRowAlternate)
            Me.columnColor_GridComanda_FondoRowSelected = New Global.System.Data.DataColumn("Color_GridComanda_FondoRowSelected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_FondoRowSelected)
            Me.columnColor_GridComanda_TextoRowSelected = New Global.System.Data.DataColumn("Color_GridComanda_TextoRowSelected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_TextoRowSelected)
            Me.columnColor_GridComanda_TextoNivel = New Global.System.Data.DataColumn("Color_GridComanda_TextoNivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_TextoNivel)
            Me.columnColor_GridComanda_FondoNivel = New Global.System.Data.DataColumn("Color_GridComanda_FondoNivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_FondoNivel)
            Me.columnColor_GridComanda_TextoHeader = New Global.System.Data.DataColumn("Color_GridComanda_TextoHeader", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_TextoHeader)
            Me.columnColor_GridComanda_FondoHeader1 = New Global.System.Data.DataColumn("Color_GridComanda_FondoHeader1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_FondoHeader1)
            Me.columnColor_GridComanda_FondoHeader2 = New Global.System.Data.DataColumn("Color_GridComanda_FondoHeader2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComanda_FondoHeader2)
            Me.columnColor_Comentarios_Panel = New Global.System.Data.DataColumn("Color_Comentarios_Panel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Comentarios_Panel)
            Me.columnColor_Comentarios_Titulo_Fondo = New Global.System.Data.DataColumn("Color_Comentarios_Titulo_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Comentarios_Titulo_Fondo)
            Me.columnColor_Comentarios_Titulo_Texto = New Global.System.Data.DataColumn("Color_Comentarios_Titulo_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Comentarios_Titulo_Texto)
            Me.columnColor_Comentarios_ContenedorGrupos = New Global.System.Data.DataColumn("Color_Comentarios_ContenedorGrupos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Comentarios_ContenedorGrupos)
            Me.columnColor_Comentarios_ContenedorComent = New Global.System.Data.DataColumn("Color_Comentarios_ContenedorComent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Comentarios_ContenedorComent)
            Me.columnColor_GridComent_TextoRow = New Global.System.Data.DataColumn("Color_GridComent_TextoRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_TextoRow)
            Me.columnColor_GridComent_FondoRow = New Global.System.Data.DataColumn("Color_GridComent_FondoRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_FondoRow)
            Me.columnColor_GridComent_FondoRowAlternate = New Global.System.Data.DataColumn("Color_GridComent_FondoRowAlternate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_FondoRowAlternate)
            Me.columnColor_GridComent_FondoRowSelected = New Global.System.Data.DataColumn("Color_GridComent_FondoRowSelected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_FondoRowSelected)
            Me.columnColor_GridComent_TextoRowSelected = New Global.System.Data.DataColumn("Color_GridComent_TextoRowSelected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_TextoRowSelected)
            Me.columnColor_GridComent_TextoHeader = New Global.System.Data.DataColumn("Color_GridComent_TextoHeader", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_TextoHeader)
            Me.columnColor_GridComent_FondoHeader1 = New Global.System.Data.DataColumn("Color_GridComent_FondoHeader1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_FondoHeader1)
            Me.columnColor_GridComent_FondoHeader2 = New Global.System.Data.DataColumn("Color_GridComent_FondoHeader2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridComent_FondoHeader2)
            Me.columnColor_Suplementos_Panel = New Global.System.Data.DataColumn("Color_Suplementos_Panel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_Panel)
            Me.columnColor_Suplementos_Titulo_Fondo = New Global.System.Data.DataColumn("Color_Suplementos_Titulo_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_Titulo_Fondo)
            Me.columnColor_Suplementos_Titulo_Texto = New Global.System.Data.DataColumn("Color_Suplementos_Titulo_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_Titulo_Texto)
            Me.columnColor_Suplementos_Subtotal_Fondo = New Global.System.Data.DataColumn("Color_Suplementos_Subtotal_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_Subtotal_Fondo)
            Me.columnColor_Suplementos_Subtotal_Texto = New Global.System.Data.DataColumn("Color_Suplementos_Subtotal_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_Subtotal_Texto)
            Me.columnColor_Suplementos_ContenedorGrupos = New Global.System.Data.DataColumn("Color_Suplementos_ContenedorGrupos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_ContenedorGrupos)
            Me.columnColor_Suplementos_ContenedorSuplem = New Global.System.Data.DataColumn("Color_Suplementos_ContenedorSuplem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Suplementos_ContenedorSuplem)
            Me.columnColor_GridSuple_TextoRow = New Global.System.Data.DataColumn("Color_GridSuple_TextoRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_TextoRow)
            Me.columnColor_GridSuple_FondoRow = New Global.System.Data.DataColumn("Color_GridSuple_FondoRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_FondoRow)
            Me.columnColor_GridSuple_FondoRowAlternate = New Global.System.Data.DataColumn("Color_GridSuple_FondoRowAlternate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_FondoRowAlternate)
            Me.columnColor_GridSuple_FondoRowSelected = New Global.System.Data.DataColumn("Color_GridSuple_FondoRowSelected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_FondoRowSelected)
            Me.columnColor_GridSuple_TextoRowSelected = New Global.System.Data.DataColumn("Color_GridSuple_TextoRowSelected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_TextoRowSelected)
            Me.columnColor_GridSuple_TextoHeader = New Global.System.Data.DataColumn("Color_GridSuple_TextoHeader", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_TextoHeader)
            Me.columnColor_GridSuple_FondoHeader1 = New Global.System.Data.DataColumn("Color_GridSuple_FondoHeader1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_FondoHeader1)
            Me.columnColor_GridSuple_FondoHeader2 = New Global.System.Data.DataColumn("Color_GridSuple_FondoHeader2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_GridSuple_FondoHeader2)
            Me.columnComandaApariencia_TipoLayout = New Global.System.Data.DataColumn("ComandaApariencia_TipoLayout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandaApariencia_TipoLayout)
            Me.columnComandaApariencia_MostrarCabecera = New Global.System.Data.DataColumn("ComandaApariencia_MostrarCabecera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandaApariencia_MostrarCabecera)
            Me.columnComandaApariencia_TamanyoFuenteDescripcion = New Global.System.Data.DataColumn("ComandaApariencia_TamanyoFuenteDescripcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandaApariencia_TamanyoFuenteDescripcion)
            Me.columnComandaApariencia_TamanyoFuente = New Global.System.Data.DataColumn("ComandaApariencia_TamanyoFuente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandaApariencia_TamanyoFuente)
            Me.columnComandaLayoutSerializado = New Global.System.Data.DataColumn("ComandaLayoutSerializado", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandaLayoutSerializado)
            Me.columnColor_BordeTecla_ArticulosDepartamentos = New Global.System.Data.DataColumn("Color_BordeTecla_ArticulosDepartamentos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_BordeTecla_ArticulosDepartamentos)
            Me.columnColor_BordeTecla_Comentarios = New Global.System.Data.DataColumn("Color_BordeTecla_Comentarios", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_BordeTecla_Comentarios)
            Me.columnColor_BordeTecla_Suplementos = New Global.System.Data.DataColumn("Color_BordeTecla_Suplementos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_BordeTecla_Suplementos)
            Me.columnPorcentajeRadio_ArticulosDepartamentos = New Global.System.Data.DataColumn("PorcentajeRadio_ArticulosDepartamentos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeRadio_ArticulosDepartamentos)
            Me.columnPorcentajeRadio_Comentarios = New Global.System.Data.DataColumn("PorcentajeRadio_Comentarios", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeRadio_Comentarios)
            Me.columnPorcentajeRadio_Suplementos = New Global.System.Data.DataColumn("PorcentajeRadio_Suplementos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeRadio_Suplementos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewColoresTpvRow() As ColoresTpvRow
            Return CType(Me.NewRow,ColoresTpvRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColoresTpvRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColoresTpvRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ColoresTpvRowChanged(Me, New ColoresTpvRowChangeEvent(CType(e.Row,ColoresTpvRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ColoresTpvRowChanging(Me, New ColoresTpvRowChangeEvent(CType(e.Row,ColoresTpvRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ColoresTpvRowDeleted(Me, New ColoresTpvRowChangeEvent(CType(e.Row,ColoresTpvRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ColoresTpvRowDeleting(Me, New ColoresTpvRowChangeEvent(CType(e.Row,ColoresTpvRow), e.Action))
        End Sub

        Public Sub RemoveColoresTpvRow(ByVal row As ColoresTpvRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ColoresTpvRow
        Inherits Global.System.Data.DataRow

        Private tableColoresTpv As ColoresTpvDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableColoresTpv = CType(Me.Table,ColoresTpvDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.DescripcionColumn) = value
            End Set
        End Property

        Public Property Bordes3D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Bordes3DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bordes3D' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Bordes3DColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Formulario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Fondo_FormularioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Formulario' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Fondo_FormularioColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_ContenedorDepart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Fondo_ContenedorDepartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_ContenedorDepart' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Fondo_ContenedorDepartColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_ContenedorPLUs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Fondo_ContenedorPLUsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_ContenedorPLUs' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Fondo_ContenedorPLUsColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Maxipantalla() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Fondo_MaxipantallaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Maxipantalla' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Fondo_MaxipantallaColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Botonera() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Fondo_BotoneraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Botonera' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Fondo_BotoneraColumn) = value
            End Set
        End Property

        Public Property Color_Calculadora_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Calculadora_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Calculadora_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Calculadora_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Calculadora_PantallaFondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Calculadora_PantallaFondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Calculadora_PantallaFondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Calculadora_PantallaFondoColumn) = value
            End Set
        End Property

        Public Property Color_Calculadora_PantallaTexto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Calculadora_PantallaTextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Calculadora_PantallaTexto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Calculadora_PantallaTextoColumn) = value
            End Set
        End Property

        Public Property Color_Subtotal_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Subtotal_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Subtotal_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Subtotal_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Subtotal_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Subtotal_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Subtotal_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Subtotal_TextoColumn) = value
            End Set
        End Property

        Public Property Color_Opciones_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Opciones_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Opciones_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Opciones_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Opciones_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Opciones_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Opciones_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Opciones_TextoColumn) = value
            End Set
        End Property

        Public Property Color_LabelsInfo_Panel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_LabelsInfo_PanelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_LabelsInfo_Panel' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_LabelsInfo_PanelColumn) = value
            End Set
        End Property

        Public Property Color_LabelsInfo_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_LabelsInfo_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_LabelsInfo_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_LabelsInfo_FondoColumn) = value
            End Set
        End Property

        Public Property Color_LabelsInfo_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_LabelsInfo_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_LabelsInfo_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_LabelsInfo_TextoColumn) = value
            End Set
        End Property

        Public Property Color_Comanda_Panel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Comanda_PanelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Comanda_Panel' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Comanda_PanelColumn) = value
            End Set
        End Property

        Public Property Color_ComandaInfo_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_ComandaInfo_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_ComandaInfo_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_ComandaInfo_FondoColumn) = value
            End Set
        End Property

        Public Property Color_ComandaInfo_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_ComandaInfo_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_ComandaInfo_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_ComandaInfo_TextoColumn) = value
            End Set
        End Property

        Public Property Color_ComandaSubopcion_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_ComandaSubopcion_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_ComandaSubopcion_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_ComandaSubopcion_FondoColumn) = value
            End Set
        End Property

        Public Property Color_ComandaSubopcion_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_ComandaSubopcion_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_ComandaSubopcion_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_ComandaSubopcion_TextoColumn) = value
            End Set
        End Property

        Public Property Tamanyo_Letra_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Tamanyo_Letra_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_Letra_Comanda' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Tamanyo_Letra_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_TextoRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_TextoRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_TextoRow' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_TextoRowColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_FondoRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_FondoRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_FondoRow' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_FondoRowColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_FondoRowAlternate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_FondoRowAlternateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_FondoRowAlternate' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_FondoRowAlternateColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_FondoRowSelected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_FondoRowSelectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_FondoRowSelected' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_FondoRowSelectedColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_TextoRowSelected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_TextoRowSelectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_TextoRowSelected' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_TextoRowSelectedColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_TextoNivel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_TextoNivelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_TextoNivel' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_TextoNivelColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_FondoNivel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_FondoNivelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_FondoNivel' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_FondoNivelColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_TextoHeader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_TextoHeaderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_TextoHeader' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_TextoHeaderColumn) = value
            End Set
        End Property

        Public Property Color_GridComanda_FondoHeader1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_FondoHeader1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_FondoHeader1' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_FondoHeader1Column) = value
            End Set
        End Property

        Public Property Color_GridComanda_FondoHeader2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComanda_FondoHeader2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComanda_FondoHeader2' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComanda_FondoHeader2Column) = value
            End Set
        End Property

        Public Property Color_Comentarios_Panel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Comentarios_PanelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Comentarios_Panel' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Comentarios_PanelColumn) = value
            End Set
        End Property

        Public Property Color_Comentarios_Titulo_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Comentarios_Titulo_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Comentarios_Titulo_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Comentarios_Titulo_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Comentarios_Titulo_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Comentarios_Titulo_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Comentarios_Titulo_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Comentarios_Titulo_TextoColumn) = value
            End Set
        End Property

        Public Property Color_Comentarios_ContenedorGrupos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Comentarios_ContenedorGruposColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Comentarios_ContenedorGrupos' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Comentarios_ContenedorGruposColumn) = value
            End Set
        End Property

        Public Property Color_Comentarios_ContenedorComent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Comentarios_ContenedorComentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Comentarios_ContenedorComent' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Comentarios_ContenedorComentColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_TextoRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_TextoRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_TextoRow' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_TextoRowColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_FondoRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_FondoRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_FondoRow' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_FondoRowColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_FondoRowAlternate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_FondoRowAlternateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_FondoRowAlternate' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_FondoRowAlternateColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_FondoRowSelected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_FondoRowSelectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_FondoRowSelected' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_FondoRowSelectedColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_TextoRowSelected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_TextoRowSelectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_TextoRowSelected' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_TextoRowSelectedColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_TextoHeader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_TextoHeaderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_TextoHeader' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_TextoHeaderColumn) = value
            End Set
        End Property

        Public Property Color_GridComent_FondoHeader1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_FondoHeader1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_FondoHeader1' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_FondoHeader1Column) = value
            End Set
        End Property

        Public Property Color_GridComent_FondoHeader2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridComent_FondoHeader2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridComent_FondoHeader2' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridComent_FondoHeader2Column) = value
            End Set
        End Property

        Public Property Color_Suplementos_Panel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_PanelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_Panel' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_PanelColumn) = value
            End Set
        End Property

        Public Property Color_Suplementos_Titulo_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_Titulo_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_Titulo_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_Titulo_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Suplementos_Titulo_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_Titulo_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_Titulo_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_Titulo_TextoColumn) = value
            End Set
        End Property

        Public Property Color_Suplementos_Subtotal_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_Subtotal_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_Subtotal_Fondo' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_Subtotal_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Suplementos_Subtotal_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_Subtotal_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_Subtotal_Texto' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_Subtotal_TextoColumn) = value
            End Set
        End Property

        Public Property Color_Suplementos_ContenedorGrupos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_ContenedorGruposColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_ContenedorGrupos' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_ContenedorGruposColumn) = value
            End Set
        End Property

        Public Property Color_Suplementos_ContenedorSuplem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_Suplementos_ContenedorSuplemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Suplementos_ContenedorSuplem' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_Suplementos_ContenedorSuplemColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_TextoRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_TextoRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_TextoRow' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_TextoRowColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_FondoRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_FondoRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_FondoRow' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_FondoRowColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_FondoRowAlternate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_FondoRowAlternateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_FondoRowAlternate' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_FondoRowAlternateColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_FondoRowSelected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_FondoRowSelectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_FondoRowSelected' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_FondoRowSelectedColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_TextoRowSelected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_TextoRowSelectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_TextoRowSelected' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_TextoRowSelectedColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_TextoHeader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_TextoHeaderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_TextoHeader' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_TextoHeaderColumn) = value
            End Set
        End Property

        Public Property Color_GridSuple_FondoHeader1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_FondoHeader1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_FondoHeader1' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_FondoHeader1Column) = value
            End Set
        End Property

        Public Property Color_GridSuple_FondoHeader2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_GridSuple_FondoHeader2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_GridSuple_FondoHeader2' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_GridSuple_FondoHeader2Column) = value
            End Set
        End Property

        Public Property ComandaApariencia_TipoLayout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.ComandaApariencia_TipoLayoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComandaApariencia_TipoLayout' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.ComandaApariencia_TipoLayoutColumn) = value
            End Set
        End Property

        Public Property ComandaApariencia_MostrarCabecera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.ComandaApariencia_MostrarCabeceraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComandaApariencia_MostrarCabecera' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.ComandaApariencia_MostrarCabeceraColumn) = value
            End Set
        End Property

        Public Property ComandaApariencia_TamanyoFuenteDescripcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.ComandaApariencia_TamanyoFuenteDescripcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComandaApariencia_TamanyoFuenteDescripcion' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.ComandaApariencia_TamanyoFuenteDescripcionColumn) = value
            End Set
        End Property

        Public Property ComandaApariencia_TamanyoFuente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.ComandaApariencia_TamanyoFuenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComandaApariencia_TamanyoFuente' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.ComandaApariencia_TamanyoFuenteColumn) = value
            End Set
        End Property

        Public Property ComandaLayoutSerializado() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.ComandaLayoutSerializadoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComandaLayoutSerializado' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.ComandaLayoutSerializadoColumn) = value
            End Set
        End Property

        Public Property Color_BordeTecla_ArticulosDepartamentos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_BordeTecla_ArticulosDepartamentosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_BordeTecla_ArticulosDepartamentos' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_BordeTecla_ArticulosDepartamentosColumn) = value
            End Set
        End Property

        Public Property Color_BordeTecla_Comentarios() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_BordeTecla_ComentariosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_BordeTecla_Comentarios' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_BordeTecla_ComentariosColumn) = value
            End Set
        End Property

        Public Property Color_BordeTecla_Suplementos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.Color_BordeTecla_SuplementosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_BordeTecla_Suplementos' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.Color_BordeTecla_SuplementosColumn) = value
            End Set
        End Property

        Public Property PorcentajeRadio_ArticulosDepartamentos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.PorcentajeRadio_ArticulosDepartamentosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcentajeRadio_ArticulosDepartamentos' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.PorcentajeRadio_ArticulosDepartamentosColumn) = value
            End Set
        End Property

        Public Property PorcentajeRadio_Comentarios() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.PorcentajeRadio_ComentariosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcentajeRadio_Comentarios' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.PorcentajeRadio_ComentariosColumn) = value
            End Set
        End Property

        Public Property PorcentajeRadio_Suplementos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv.PorcentajeRadio_SuplementosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcentajeRadio_Suplementos' in table 'ColoresTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv.PorcentajeRadio_SuplementosColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableColoresTpv.DescripcionColumn)
        End Function
    End Class

    Public Class ColoresTpvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ColoresTpvRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ColoresTpvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ColoresTpvRow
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

    Partial Public Class ColoresTpv_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ColoresTpv_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTecla As Global.System.Data.DataColumn

        Private columnApariencia As Global.System.Data.DataColumn

        Private columnRadioEsquinas As Global.System.Data.DataColumn

        Private columnTamanyo_Borde As Global.System.Data.DataColumn

        Private columnColor_Borde As Global.System.Data.DataColumn

        Private columnColor_Texto As Global.System.Data.DataColumn

        Private columnColor_Interior As Global.System.Data.DataColumn

        Private columnColor_Interior_Degradado As Global.System.Data.DataColumn

        Private columnAngulo_Degradado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ColoresTpv_Lineas"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TeclaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTecla
            End Get
        End Property

        Public ReadOnly Property AparienciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApariencia
            End Get
        End Property

        Public ReadOnly Property RadioEsquinasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadioEsquinas
            End Get
        End Property

        Public ReadOnly Property Tamanyo_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_Borde
            End Get
        End Property

        Public ReadOnly Property Color_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde
            End Get
        End Property

        Public ReadOnly Property Color_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto
            End Get
        End Property

        Public ReadOnly Property Color_InteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Interior
            End Get
        End Property

        Public ReadOnly Property Color_Interior_DegradadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Interior_Degradado
            End Get
        End Property

        Public ReadOnly Property Angulo_DegradadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngulo_Degradado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ColoresTpv_LineasRow
            Get
                Return CType(Me.Rows(index),ColoresTpv_LineasRow)
            End Get
        End Property

        Public Event ColoresTpv_LineasRowChanging As ColoresTpv_LineasRowChangeEventHandler

        Public Event ColoresTpv_LineasRowChanged As ColoresTpv_LineasRowChangeEventHandler

        Public Event ColoresTpv_LineasRowDeleting As ColoresTpv_LineasRowChangeEventHandler

        Public Event ColoresTpv_LineasRowDeleted As ColoresTpv_LineasRowChangeEventHandler

        Public Overloads Sub AddColoresTpv_LineasRow(ByVal row As ColoresTpv_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddColoresTpv_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Tecla As Integer, ByVal Apariencia As Integer, ByVal RadioEsquinas As Integer, ByVal Tamanyo_Borde As Integer, ByVal Color_Borde As Integer, ByVal Color_Texto As Integer, ByVal Color_Interior As Integer, ByVal Color_Interior_Degradado As Boolean, ByVal Angulo_Degradado As Integer) As ColoresTpv_LineasRow
            Dim rowColoresTpv_LineasRow As ColoresTpv_LineasRow = CType(Me.NewRow,ColoresTpv_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Tecla, Apariencia, RadioEsquinas, Tamanyo_Borde, Color_Borde, Color_Texto, Color_Interior, Color_Interior_Degradado, Angulo_Degradado}
            rowColoresTpv_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColoresTpv_LineasRow)
            Return rowColoresTpv_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As ColoresTpv_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),ColoresTpv_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ColoresTpv_LineasDataTable = CType(MyBase.Clone,ColoresTpv_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ColoresTpv_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTecla = MyBase.Columns("Tecla")
            Me.columnApariencia = MyBase.Columns("Apariencia")
            Me.columnRadioEsquinas = MyBase.Columns("RadioEsquinas")
            Me.columnTamanyo_Borde = MyBase.Columns("Tamanyo_Borde")
            Me.columnColor_Borde = MyBase.Columns("Color_Borde")
            Me.columnColor_Texto = MyBase.Columns("Color_Texto")
            Me.columnColor_Interior = MyBase.Columns("Color_Interior")
            Me.columnColor_Interior_Degradado = MyBase.Columns("Color_Interior_Degradado")
            Me.columnAngulo_Degradado = MyBase.Columns("Angulo_Degradado")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTecla = New Global.System.Data.DataColumn("Tecla", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTecla)
            Me.columnApariencia = New Global.System.Data.DataColumn("Apariencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApariencia)
            Me.columnRadioEsquinas = New Global.System.Data.DataColumn("RadioEsquinas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadioEsquinas)
            Me.columnTamanyo_Borde = New Global.System.Data.DataColumn("Tamanyo_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_Borde)
            Me.columnColor_Borde = New Global.System.Data.DataColumn("Color_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde)
            Me.columnColor_Texto = New Global.System.Data.DataColumn("Color_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto)
            Me.columnColor_Interior = New Global.System.Data.DataColumn("Color_Interior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Interior)
            Me.columnColor_Interior_Degradado = New Global.System.Data.DataColumn("Color_Interior_Degradado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Interior_Degradado)
            Me.columnAngulo_Degradado = New Global.System.Data.DataColumn("Angulo_Degradado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngulo_Degradado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewColoresTpv_LineasRow() As ColoresTpv_LineasRow
            Return CType(Me.NewRow,ColoresTpv_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColoresTpv_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColoresTpv_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ColoresTpv_LineasRowChanged(Me, New ColoresTpv_LineasRowChangeEvent(CType(e.Row,ColoresTpv_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ColoresTpv_LineasRowChanging(Me, New ColoresTpv_LineasRowChangeEvent(CType(e.Row,ColoresTpv_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ColoresTpv_LineasRowDeleted(Me, New ColoresTpv_LineasRowChangeEvent(CType(e.Row,ColoresTpv_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ColoresTpv_LineasRowDeleting(Me, New ColoresTpv_LineasRowChangeEvent(CType(e.Row,ColoresTpv_LineasRow), e.Action))
        End Sub

        Public Sub RemoveColoresTpv_LineasRow(ByVal row As ColoresTpv_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ColoresTpv_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableColoresTpv_Lineas As ColoresTpv_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableColoresTpv_Lineas = CType(Me.Table,ColoresTpv_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Tecla() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.TeclaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tecla' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.TeclaColumn) = value
            End Set
        End Property

        Public Property Apariencia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.AparienciaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apariencia' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.AparienciaColumn) = value
            End Set
        End Property

        Public Property RadioEsquinas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.RadioEsquinasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RadioEsquinas' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.RadioEsquinasColumn) = value
            End Set
        End Property

        Public Property Tamanyo_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.Tamanyo_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_Borde' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.Tamanyo_BordeColumn) = value
            End Set
        End Property

        Public Property Color_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.Color_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.Color_BordeColumn) = value
            End Set
        End Property

        Public Property Color_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.Color_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Texto' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.Color_TextoColumn) = value
            End Set
        End Property

        Public Property Color_Interior() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.Color_InteriorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Interior' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.Color_InteriorColumn) = value
            End Set
        End Property

        Public Property Color_Interior_Degradado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.Color_Interior_DegradadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Interior_Degradado' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.Color_Interior_DegradadoColumn) = value
            End Set
        End Property

        Public Property Angulo_Degradado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableColoresTpv_Lineas.Angulo_DegradadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Angulo_Degradado' in table 'ColoresTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColoresTpv_Lineas.Angulo_DegradadoColumn) = value
            End Set
        End Property
    End Class

    Public Class ColoresTpv_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ColoresTpv_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ColoresTpv_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ColoresTpv_LineasRow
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

Namespace DsColoresTpvTableAdapters

    Partial Public Class ColoresTpvTableAdapter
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
    End Class
End Namespace

