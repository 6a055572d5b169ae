Option Strict Off
Option Explicit On

' Typed DataSet DsPreciosProgramados: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPreciosProgramados
    Inherits Global.System.Data.DataSet

    Private tablePreciosProgramados_Lineas As PreciosProgramados_LineasDataTable
    Private tablePreciosProgramados_Cabecera As PreciosProgramados_CabeceraDataTable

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
    Public ReadOnly Property PreciosProgramados_Lineas() As PreciosProgramados_LineasDataTable
        Get
            Return Me.tablePreciosProgramados_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreciosProgramados_Cabecera() As PreciosProgramados_CabeceraDataTable
        Get
            Return Me.tablePreciosProgramados_Cabecera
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
        Dim cln As DsPreciosProgramados = CType(MyBase.Clone,DsPreciosProgramados)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePreciosProgramados_Lineas = CType(MyBase.Tables("PreciosProgramados_Lineas"),PreciosProgramados_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreciosProgramados_Lineas) Is Nothing) Then
                Me.tablePreciosProgramados_Lineas.InitVars
            End If
        End If
        Me.tablePreciosProgramados_Cabecera = CType(MyBase.Tables("PreciosProgramados_Cabecera"),PreciosProgramados_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreciosProgramados_Cabecera) Is Nothing) Then
                Me.tablePreciosProgramados_Cabecera.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPreciosProgramados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPreciosProgramados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePreciosProgramados_Lineas = New PreciosProgramados_LineasDataTable()
        MyBase.Tables.Add(Me.tablePreciosProgramados_Lineas)
        Me.tablePreciosProgramados_Cabecera = New PreciosProgramados_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePreciosProgramados_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub PreciosProgramados_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PreciosProgramados_LineasRowChangeEvent)

    Partial Public Class PreciosProgramados_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PreciosProgramados_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPvp1 As Global.System.Data.DataColumn

        Private columnPvp2 As Global.System.Data.DataColumn

        Private columnPvp3 As Global.System.Data.DataColumn

        Private columnPvp4 As Global.System.Data.DataColumn

        Private columnPvp5 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion2 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion3 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion4 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion5 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion6 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion7 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion8 As Global.System.Data.DataColumn

        Private columnPvp1_Proporcion9 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion2 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion3 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion4 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion5 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion6 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion7 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion8 As Global.System.Data.DataColumn

        Private columnPvp2_Proporcion9 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion2 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion3 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion4 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion5 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion6 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion7 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion8 As Global.System.Data.DataColumn

        Private columnPvp3_Proporcion9 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion2 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion3 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion4 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion5 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion6 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion7 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion8 As Global.System.Data.DataColumn

        Private columnPvp4_Proporcion9 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion2 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion3 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion4 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion5 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion6 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion7 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion8 As Global.System.Data.DataColumn

        Private columnPvp5_Proporcion9 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado1 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado2 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado3 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado4 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado5 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado1 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado2 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado3 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado4 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado5 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas1 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas2 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas3 As Global.System.Data.DataColumn

        Private columnDto_Rebajas1 As Global.System.Data.DataColumn

        Private columnDto_Rebajas2 As Global.System.Data.DataColumn

        Private columnDto_Rebajas3 As Global.System.Data.DataColumn

        Private columnDto1 As Global.System.Data.DataColumn

        Private columnDto2 As Global.System.Data.DataColumn

        Private columnDto3 As Global.System.Data.DataColumn

        Private columnDto4 As Global.System.Data.DataColumn

        Private columnDto5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PreciosProgramados_Lineas"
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Pvp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1
            End Get
        End Property

        Public ReadOnly Property Pvp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2
            End Get
        End Property

        Public ReadOnly Property Pvp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3
            End Get
        End Property

        Public ReadOnly Property Pvp4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4
            End Get
        End Property

        Public ReadOnly Property Pvp5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion2
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion3
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion4
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion5
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion6
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion7
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion8
            End Get
        End Property

        Public ReadOnly Property Pvp1_Proporcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp1_Proporcion9
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion2
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion3
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion4
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion5
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion6
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion7
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion8
            End Get
        End Property

        Public ReadOnly Property Pvp2_Proporcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp2_Proporcion9
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion2
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion3
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion4
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion5
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion6
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion7
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion8
            End Get
        End Property

        Public ReadOnly Property Pvp3_Proporcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp3_Proporcion9
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion2
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion3
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion4
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion5
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion6
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion7
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion8
            End Get
        End Property

        Public ReadOnly Property Pvp4_Proporcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp4_Proporcion9
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion2
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion3
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion4
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion5
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion6
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion7
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion8
            End Get
        End Property

        Public ReadOnly Property Pvp5_Proporcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPvp5_Proporcion9
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado1
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado2
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado3
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado4
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado5
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado1
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado2
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado3
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado4
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado5
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas3
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas3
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

        Public ReadOnly Property Dto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PreciosProgramados_LineasRow
            Get
                Return CType(Me.Rows(index),PreciosProgramados_LineasRow)
            End Get
        End Property

        Public Event PreciosProgramados_LineasRowChanging As PreciosProgramados_LineasRowChangeEventHandler

        Public Event PreciosProgramados_LineasRowChanged As PreciosProgramados_LineasRowChangeEventHandler

        Public Event PreciosProgramados_LineasRowDeleting As PreciosProgramados_LineasRowChangeEventHandler

        Public Event PreciosProgramados_LineasRowDeleted As PreciosProgramados_LineasRowChangeEventHandler

        Public Overloads Sub AddPreciosProgramados_LineasRow(ByVal row As PreciosProgramados_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPreciosProgramados_LineasRow(ByVal Codigo As Decimal, ByVal Perfil As Decimal, ByVal Tipo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Pvp1 As Decimal, ByVal Pvp2 As Decimal, ByVal Pvp3 As Decimal, ByVal Pvp4 As Decimal, ByVal Pvp5 As Decimal, ByVal Pvp1_Proporcion2 As Decimal, ByVal Pvp1_Proporcion3 As Decimal, ByVal Pvp1_Proporcion4 As Decimal, ByVal Pvp1_Proporcion5 As Decimal, ByVal Pvp1_Proporcion6 As Decimal, ByVal Pvp1_Proporcion7 As Decimal, ByVal Pvp1_Proporcion8 As Decimal, ByVal Pvp1_Proporcion9 As Decimal, ByVal Pvp2_Proporcion2 As Decimal, ByVal Pvp2_Proporcion3 As Decimal, ByVal Pvp2_Proporcion4 As Decimal, ByVal Pvp2_Proporcion5 As Decimal, ByVal Pvp2_Proporcion6 As Decimal, ByVal Pvp2_Proporcion7 As Decimal, ByVal Pvp2_Proporcion8 As Decimal, ByVal Pvp2_Proporcion9 As Decimal, ByVal Pvp3_Proporcion2 As Decimal, ByVal Pvp3_Proporcion3 As Decimal, ByVal Pvp3_Proporcion4 As Decimal, ByVal Pvp3_Proporcion5 As Decimal, ByVal Pvp3_Proporcion6 As Decimal, ByVal Pvp3_Proporcion7 As Decimal, ByVal Pvp3_Proporcion8 As Decimal, ByVal Pvp3_Proporcion9 As Decimal, ByVal Pvp4_Proporcion2 As Decimal, ByVal Pvp4_Proporcion3 As Decimal, ByVal Pvp4_Proporcion4 As Decimal, ByVal Pvp4_Proporcion5 As Decimal, ByVal Pvp4_Proporcion6 As Decimal, ByVal Pvp4_Proporcion7 As Decimal, ByVal Pvp4_Proporcion8 As Decimal, ByVal Pvp4_Proporcion9 As Decimal, ByVal Pvp5_Proporcion2 As Decimal, ByVal Pvp5_Proporcion3 As Decimal, ByVal Pvp5_Proporcion4 As Decimal, ByVal Pvp5_Proporcion5 As Decimal, ByVal Pvp5_Proporcion6 As Decimal, ByVal Pvp5_Proporcion7 As Decimal, ByVal Pvp5_Proporcion8 As Decimal, ByVal Pvp5_Proporcion9 As Decimal, ByVal Precio_Base_Combinado1 As Decimal, ByVal Precio_Base_Combinado2 As Decimal, ByVal Precio_Base_Combinado3 As Decimal, ByVal Precio_Base_Combinado4 As Decimal, ByVal Precio_Base_Combinado5 As Decimal, ByVal Precio_Aux_Combinado1 As Decimal, ByVal Precio_Aux_Combinado2 As Decimal, ByVal Precio_Aux_Combinado3 As Decimal, ByVal Precio_Aux_Combinado4 As Decimal, ByVal Precio_Aux_Combinado5 As Decimal, ByVal Precio_Rebajas1 As Decimal, ByVal Precio_Rebajas2 As Decimal, ByVal Precio_Rebajas3 As Decimal, ByVal Dto_Rebajas1 As Decimal, ByVal Dto_Rebajas2 As Decimal, ByVal Dto_Rebajas3 As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal Dto5 As Decimal) As PreciosProgramados_LineasRow
            Dim rowPreciosProgramados_LineasRow As PreciosProgramados_LineasRow = CType(Me.NewRow,PreciosProgramados_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Perfil, Tipo, Linea, Articulo, Descripcion, Pvp1, Pvp2, Pvp3, Pvp4, Pvp5, Pvp1_Proporcion2, Pvp1_Proporcion3, Pvp1_Proporcion4, Pvp1_Proporcion5, Pvp1_Proporcion6, Pvp1_Proporcion7, Pvp1_Proporcion8, Pvp1_Proporcion9, Pvp2_Proporcion2, Pvp2_Proporcion3, Pvp2_Proporcion4, Pvp2_Proporcion5, Pvp2_Proporcion6, Pvp2_Proporcion7, Pvp2_Proporcion8, Pvp2_Proporcion9, Pvp3_Proporcion2, Pvp3_Proporcion3, Pvp3_Proporcion4, Pvp3_Proporcion5, Pvp3_Proporcion6, Pvp3_Proporcion7, Pvp3_Proporcion8, Pvp3_Proporcion9, Pvp4_Proporcion2, Pvp4_Proporcion3, Pvp4_Proporcion4, Pvp4_Proporcion5, Pvp4_Proporcion6, Pvp4_Proporcion7, Pvp4_Proporcion8, Pvp4_Proporcion9, Pvp5_Proporcion2, Pvp5_Proporcion3, Pvp5_Proporcion4, Pvp5_Proporcion5, Pvp5_Proporcion6, Pvp5_Proporcion7, Pvp5_Proporcion8, Pvp5_Proporcion9, Precio_Base_Combinado1, Precio_Base_Combinado2, Precio_Base_Combinado3, Precio_Base_Combinado4, Precio_Base_Combinado5, Precio_Aux_Combinado1, Precio_Aux_Combinado2, Precio_Aux_Combinado3, Precio_Aux_Combinado4, Precio_Aux_Combinado5, Precio_Rebajas1, Precio_Rebajas2, Precio_Rebajas3, Dto_Rebajas1, Dto_Rebajas2, Dto_Rebajas3, Dto1, Dto2, Dto3, Dto4, Dto5}
            rowPreciosProgramados_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPreciosProgramados_LineasRow)
            Return rowPreciosProgramados_LineasRow
        End Function

        Public Function FindByCodigoLineaPerfilTipo(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Perfil As Decimal, ByVal Tipo As Decimal) As PreciosProgramados_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea, Perfil, Tipo}),PreciosProgramados_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PreciosProgramados_LineasDataTable = CType(MyBase.Clone,PreciosProgramados_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreciosProgramados_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPvp1 = MyBase.Columns("Pvp1")
            Me.columnPvp2 = MyBase.Columns("Pvp2")
            Me.columnPvp3 = MyBase.Columns("Pvp3")
            Me.columnPvp4 = MyBase.Columns("Pvp4")
            Me.columnPvp5 = MyBase.Columns("Pvp5")
            Me.columnPvp1_Proporcion2 = MyBase.Columns("Pvp1_Proporcion2")
            Me.columnPvp1_Proporcion3 = MyBase.Columns("Pvp1_Proporcion3")
            Me.columnPvp1_Proporcion4 = MyBase.Columns("Pvp1_Proporcion4")
            Me.columnPvp1_Proporcion5 = MyBase.Columns("Pvp1_Proporcion5")
            Me.columnPvp1_Proporcion6 = MyBase.Columns("Pvp1_Proporcion6")
            Me.columnPvp1_Proporcion7 = MyBase.Columns("Pvp1_Proporcion7")
            Me.columnPvp1_Proporcion8 = MyBase.Columns("Pvp1_Proporcion8")
            Me.columnPvp1_Proporcion9 = MyBase.Columns("Pvp1_Proporcion9")
            Me.columnPvp2_Proporcion2 = MyBase.Columns("Pvp2_Proporcion2")
            Me.columnPvp2_Proporcion3 = MyBase.Columns("Pvp2_Proporcion3")
            Me.columnPvp2_Proporcion4 = MyBase.Columns("Pvp2_Proporcion4")
            Me.columnPvp2_Proporcion5 = MyBase.Columns("Pvp2_Proporcion5")
            Me.columnPvp2_Proporcion6 = MyBase.Columns("Pvp2_Proporcion6")
            Me.columnPvp2_Proporcion7 = MyBase.Columns("Pvp2_Proporcion7")
            Me.columnPvp2_Proporcion8 = MyBase.Columns("Pvp2_Proporcion8")
            Me.columnPvp2_Proporcion9 = MyBase.Columns("Pvp2_Proporcion9")
            Me.columnPvp3_Proporcion2 = MyBase.Columns("Pvp3_Proporcion2")
            Me.columnPvp3_Proporcion3 = MyBase.Columns("Pvp3_Proporcion3")
            Me.columnPvp3_Proporcion4 = MyBase.Columns("Pvp3_Proporcion4")
            Me.columnPvp3_Proporcion5 = MyBase.Columns("Pvp3_Proporcion5")
            Me.columnPvp3_Proporcion6 = MyBase.Columns("Pvp3_Proporcion6")
            Me.columnPvp3_Proporcion7 = MyBase.Columns("Pvp3_Proporcion7")
            Me.columnPvp3_Proporcion8 = MyBase.Columns("Pvp3_Proporcion8")
            Me.columnPvp3_Proporcion9 = MyBase.Columns("Pvp3_Proporcion9")
            Me.columnPvp4_Proporcion2 = MyBase.Columns("Pvp4_Proporcion2")
            Me.columnPvp4_Proporcion3 = MyBase.Columns("Pvp4_Proporcion3")
            Me.columnPvp4_Proporcion4 = MyBase.Columns("Pvp4_Proporcion4")
            Me.columnPvp4_Proporcion5 = MyBase.Columns("Pvp4_Proporcion5")
            Me.columnPvp4_Proporcion6 = MyBase.Columns("Pvp4_Proporcion6")
            Me.columnPvp4_Proporcion7 = MyBase.Columns("Pvp4_Proporcion7")
            Me.columnPvp4_Proporcion8 = MyBase.Columns("Pvp4_Proporcion8")
            Me.columnPvp4_Proporcion9 = MyBase.Columns("Pvp4_Proporcion9")
            Me.columnPvp5_Proporcion2 = MyBase.Columns("Pvp5_Proporcion2")
            Me.columnPvp5_Proporcion3 = MyBase.Columns("Pvp5_Proporcion3")
            Me.columnPvp5_Proporcion4 = MyBase.Columns("Pvp5_Proporcion4")
            Me.columnPvp5_Proporcion5 = MyBase.Columns("Pvp5_Proporcion5")
            Me.columnPvp5_Proporcion6 = MyBase.Columns("Pvp5_Proporcion6")
            Me.columnPvp5_Proporcion7 = MyBase.Columns("Pvp5_Proporcion7")
            Me.columnPvp5_Proporcion8 = MyBase.Columns("Pvp5_Proporcion8")
            Me.columnPvp5_Proporcion9 = MyBase.Columns("Pvp5_Proporcion9")
            Me.columnPrecio_Base_Combinado1 = MyBase.Columns("Precio_Base_Combinado1")
            Me.columnPrecio_Base_Combinado2 = MyBase.Columns("Precio_Base_Combinado2")
            Me.columnPrecio_Base_Combinado3 = MyBase.Columns("Precio_Base_Combinado3")
            Me.columnPrecio_Base_Combinado4 = MyBase.Columns("Precio_Base_Combinado4")
            Me.columnPrecio_Base_Combinado5 = MyBase.Columns("Precio_Base_Combinado5")
            Me.columnPrecio_Aux_Combinado1 = MyBase.Columns("Precio_Aux_Combinado1")
            Me.columnPrecio_Aux_Combinado2 = MyBase.Columns("Precio_Aux_Combinado2")
            Me.columnPrecio_Aux_Combinado3 = MyBase.Columns("Precio_Aux_Combinado3")
            Me.columnPrecio_Aux_Combinado4 = MyBase.Columns("Precio_Aux_Combinado4")
            Me.columnPrecio_Aux_Combinado5 = MyBase.Columns("Precio_Aux_Combinado5")
            Me.columnPrecio_Rebajas1 = MyBase.Columns("Precio_Rebajas1")
            Me.columnPrecio_Rebajas2 = MyBase.Columns("Precio_Rebajas2")
            Me.columnPrecio_Rebajas3 = MyBase.Columns("Precio_Rebajas3")
            Me.columnDto_Rebajas1 = MyBase.Columns("Dto_Rebajas1")
            Me.columnDto_Rebajas2 = MyBase.Columns("Dto_Rebajas2")
            Me.columnDto_Rebajas3 = MyBase.Columns("Dto_Rebajas3")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPvp1 = New Global.System.Data.DataColumn("Pvp1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1)
            Me.columnPvp2 = New Global.System.Data.DataColumn("Pvp2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2)
            Me.columnPvp3 = New Global.System.Data.DataColumn("Pvp3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3)
            Me.columnPvp4 = New Global.System.Data.DataColumn("Pvp4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4)
            Me.columnPvp5 = New Global.System.Data.DataColumn("Pvp5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5)
            Me.columnPvp1_Proporcion2 = New Global.System.Data.DataColumn("Pvp1_Proporcion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion2)
            Me.columnPvp1_Proporcion3 = New Global.System.Data.DataColumn("Pvp1_Proporcion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion3)
            Me.columnPvp1_Proporcion4 = New Global.System.Data.DataColumn("Pvp1_Proporcion4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion4)
            Me.columnPvp1_Proporcion5 = New Global.System.Data.DataColumn("Pvp1_Proporcion5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion5)
            Me.columnPvp1_Proporcion6 = New Global.System.Data.DataColumn("Pvp1_Proporcion6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion6)
            Me.columnPvp1_Proporcion7 = New Global.System.Data.DataColumn("Pvp1_Proporcion7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion7)
            Me.columnPvp1_Proporcion8 = New Global.System.Data.DataColumn("Pvp1_Proporcion8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion8)
            Me.columnPvp1_Proporcion9 = New Global.System.Data.DataColumn("Pvp1_Proporcion9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp1_Proporcion9)
            Me.columnPvp2_Proporcion2 = New Global.System.Data.DataColumn("Pvp2_Proporcion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion2)
            Me.columnPvp2_Proporcion3 = New Global.System.Data.DataColumn("Pvp2_Proporcion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion3)
            Me.columnPvp2_Proporcion4 = New Global.System.Data.DataColumn("Pvp2_Proporcion4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion4)
            Me.columnPvp2_Proporcion5 = New Global.System.Data.DataColumn("Pvp2_Proporcion5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion5)
            Me.columnPvp2_Proporcion6 = New Global.System.Data.DataColumn("Pvp2_Proporcion6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion6)
            Me.columnPvp2_Proporcion7 = New Global.System.Data.DataColumn("Pvp2_Proporcion7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion7)
            Me.columnPvp2_Proporcion8 = New Global.System.Data.DataColumn("Pvp2_Proporcion8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion8)
            Me.columnPvp2_Proporcion9 = New Global.System.Data.DataColumn("Pvp2_Proporcion9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp2_Proporcion9)
            Me.columnPvp3_Proporcion2 = New Global.System.Data.DataColumn("Pvp3_Proporcion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion2)
            Me.columnPvp3_Proporcion3 = New Global.System.Data.DataColumn("Pvp3_Proporcion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion3)
            Me.columnPvp3_Proporcion4 = New Global.System.Data.DataColumn("Pvp3_Proporcion4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion4)
            Me.columnPvp3_Proporcion5 = New Global.System.Data.DataColumn("Pvp3_Proporcion5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion5)
            Me.columnPvp3_Proporcion6 = New Global.System.Data.DataColumn("Pvp3_Proporcion6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion6)
            Me.columnPvp3_Proporcion7 = New Global.System.Data.DataColumn("Pvp3_Proporcion7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion7)
            Me.columnPvp3_Proporcion8 = New Global.System.Data.DataColumn("Pvp3_Proporcion8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion8)
            Me.columnPvp3_Proporcion9 = New Global.System.Data.DataColumn("Pvp3_Proporcion9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp3_Proporcion9)
            Me.columnPvp4_Proporcion2 = New Global.System.Data.DataColumn("Pvp4_Proporcion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion2)
            Me.columnPvp4_Proporcion3 = New Global.System.Data.DataColumn("Pvp4_Proporcion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion3)
            Me.columnPvp4_Proporcion4 = New Global.System.Data.DataColumn("Pvp4_Proporcion4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion4)
            Me.columnPvp4_Proporcion5 = New Global.System.Data.DataColumn("Pvp4_Proporcion5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion5)
            Me.columnPvp4_Proporcion6 = New Global.System.Data.DataColumn("Pvp4_Proporcion6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion6)
            Me.columnPvp4_Proporcion7 = New Global.System.Data.DataColumn("Pvp4_Proporcion7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion7)
            Me.columnPvp4_Proporcion8 = New Global.System.Data.DataColumn("Pvp4_Proporcion8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion8)
            Me.columnPvp4_Proporcion9 = New Global.System.Data.DataColumn("Pvp4_Proporcion9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp4_Proporcion9)
            Me.columnPvp5_Proporcion2 = New Global.System.Data.DataColumn("Pvp5_Proporcion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion2)
            Me.columnPvp5_Proporcion3 = New Global.System.Data.DataColumn("Pvp5_Proporcion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion3)
            Me.columnPvp5_Proporcion4 = New Global.System.Data.DataColumn("Pvp5_Proporcion4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion4)
            Me.columnPvp5_Proporcion5 = New Global.System.Data.DataColumn("Pvp5_Proporcion5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion5)
            Me.columnPvp5_Proporcion6 = New Global.System.Data.DataColumn("Pvp5_Proporcion6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion6)
            Me.columnPvp5_Proporcion7 = New Global.System.Data.DataColumn("Pvp5_Proporcion7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion7)
            Me.columnPvp5_Proporcion8 = New Global.System.Data.DataColumn("Pvp5_Proporcion8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion8)
            Me.columnPvp5_Proporcion9 = New Global.System.Data.DataColumn("Pvp5_Proporcion9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPvp5_Proporcion9)
            Me.columnPrecio_Base_Combinado1 = New Global.System.Data.DataColumn("Precio_Base_Combinado1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado1)
            Me.columnPrecio_Base_Combinado2 = New Global.System.Data.DataColumn("Precio_Base_Combinado2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado2)
            Me.columnPrecio_Base_Combinado3 = New Global.System.Data.DataColumn("Precio_Base_Combinado3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado3)
            Me.columnPrecio_Base_Combinado4 = New Global.System.Data.DataColumn("Precio_Base_Combinado4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado4)
            Me.columnPrecio_Base_Combinado5 = New Global.System.Data.DataColumn("Precio_Base_Combinado5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado5)
            Me.columnPrecio_Aux_Combinado1 = New Global.System.Data.DataColumn("Precio_Aux_Combinado1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado1)
            Me.columnPrecio_Aux_Combinado2 = New Global.System.Data.DataColumn("Precio_Aux_Combinado2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado2)
            Me.columnPrecio_Aux_Combinado3 = New Global.System.Data.DataColumn("Precio_Aux_Combinado3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado3)
            Me.columnPrecio_Aux_Combinado4 = New Global.System.Data.DataColumn("Precio_Aux_Combinado4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado4)
            Me.columnPrecio_Aux_Combinado5 = New Global.System.Data.DataColumn("Precio_Aux_Combinado5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado5)
            Me.columnPrecio_Rebajas1 = New Global.System.Data.DataColumn("Precio_Rebajas1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas1)
            Me.columnPrecio_Rebajas2 = New Global.System.Data.DataColumn("Precio_Rebajas2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas2)
            Me.columnPrecio_Rebajas3 = New Global.System.Data.DataColumn("Precio_Rebajas3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas3)
            Me.columnDto_Rebajas1 = New Global.System.Data.DataColumn("Dto_Rebajas1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas1)
            Me.columnDto_Rebajas2 = New Global.System.Data.DataColumn("Dto_Rebajas2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas2)
            Me.columnDto_Rebajas3 = New Global.System.Data.DataColumn("Dto_Rebajas3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas3)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea, Me.columnPerfil, Me.columnTipo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnPerfil.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewPreciosProgramados_LineasRow() As PreciosProgramados_LineasRow
            Return CType(Me.NewRow,PreciosProgramados_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PreciosProgramados_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreciosProgramados_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PreciosProgramados_LineasRowChanged(Me, New PreciosProgramados_LineasRowChangeEvent(CType(e.Row,PreciosProgramados_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PreciosProgramados_LineasRowChanging(Me, New PreciosProgramados_LineasRowChangeEvent(CType(e.Row,PreciosProgramados_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PreciosProgramados_LineasRowDeleted(Me, New PreciosProgramados_LineasRowChangeEvent(CType(e.Row,PreciosProgramados_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PreciosProgramados_LineasRowDeleting(Me, New PreciosProgramados_LineasRowChangeEvent(CType(e.Row,PreciosProgramados_LineasRow), e.Action))
        End Sub

        Public Sub RemovePreciosProgramados_LineasRow(ByVal row As PreciosProgramados_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PreciosProgramados_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePreciosProgramados_Lineas As PreciosProgramados_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreciosProgramados_Lineas = CType(Me.Table,PreciosProgramados_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.PerfilColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.TipoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Pvp1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1Column) = value
            End Set
        End Property

        Public Property Pvp2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2Column) = value
            End Set
        End Property

        Public Property Pvp3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3Column) = value
            End Set
        End Property

        Public Property Pvp4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4Column) = value
            End Set
        End Property

        Public Property Pvp5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion2Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion3Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion4Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion5Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion6' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion6Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion7' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion7Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion8' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion8Column) = value
            End Set
        End Property

        Public Property Pvp1_Proporcion9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp1_Proporcion9' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp1_Proporcion9Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion2Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion3Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion4Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion5Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion6' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion6Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion7' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion7Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion8' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion8Column) = value
            End Set
        End Property

        Public Property Pvp2_Proporcion9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp2_Proporcion9' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp2_Proporcion9Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion2Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion3Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion4Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion5Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion6' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion6Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion7' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion7Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion8' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion8Column) = value
            End Set
        End Property

        Public Property Pvp3_Proporcion9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp3_Proporcion9' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp3_Proporcion9Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion2Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion3Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion4Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion5Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion6' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion6Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion7' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion7Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion8' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion8Column) = value
            End Set
        End Property

        Public Property Pvp4_Proporcion9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp4_Proporcion9' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp4_Proporcion9Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion2Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion3Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion4Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion5Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion6' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion6Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion7' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion7Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion8' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion8Column) = value
            End Set
        End Property

        Public Property Pvp5_Proporcion9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pvp5_Proporcion9' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Pvp5_Proporcion9Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado1' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado1Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado2Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado3Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado4Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Base_Combinado5Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado1' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado1Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado2Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado3Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado4Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Aux_Combinado5Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Rebajas1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas1' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Rebajas1Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Rebajas2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Rebajas2Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Precio_Rebajas3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Precio_Rebajas3Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto_Rebajas1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas1' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto_Rebajas1Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto_Rebajas2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto_Rebajas2Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto_Rebajas3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto_Rebajas3Column) = value
            End Set
        End Property

        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto2Column) = value
            End Set
        End Property

        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto3Column) = value
            End Set
        End Property

        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto4Column) = value
            End Set
        End Property

        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Lineas.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'PreciosProgramados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Lineas.Dto5Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePreciosProgramados_Lineas.DescripcionColumn)
        End Function
    End Class

    Public Class PreciosProgramados_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PreciosProgramados_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PreciosProgramados_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PreciosProgramados_LineasRow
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
    Public Delegate Sub PreciosProgramados_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PreciosProgramados_CabeceraRowChangeEvent)

    Partial Public Class PreciosProgramados_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PreciosProgramados_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PreciosProgramados_Cabecera"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PreciosProgramados_CabeceraRow
            Get
                Return CType(Me.Rows(index),PreciosProgramados_CabeceraRow)
            End Get
        End Property

        Public Event PreciosProgramados_CabeceraRowChanging As PreciosProgramados_CabeceraRowChangeEventHandler

        Public Event PreciosProgramados_CabeceraRowChanged As PreciosProgramados_CabeceraRowChangeEventHandler

        Public Event PreciosProgramados_CabeceraRowDeleting As PreciosProgramados_CabeceraRowChangeEventHandler

        Public Event PreciosProgramados_CabeceraRowDeleted As PreciosProgramados_CabeceraRowChangeEventHandler

        Public Overloads Sub AddPreciosProgramados_CabeceraRow(ByVal row As PreciosProgramados_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPreciosProgramados_CabeceraRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Descripcion As String) As PreciosProgramados_CabeceraRow
            Dim rowPreciosProgramados_CabeceraRow As PreciosProgramados_CabeceraRow = CType(Me.NewRow,PreciosProgramados_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Descripcion}
            rowPreciosProgramados_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPreciosProgramados_CabeceraRow)
            Return rowPreciosProgramados_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As PreciosProgramados_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PreciosProgramados_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PreciosProgramados_CabeceraDataTable = CType(MyBase.Clone,PreciosProgramados_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreciosProgramados_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPreciosProgramados_CabeceraRow() As PreciosProgramados_CabeceraRow
            Return CType(Me.NewRow,PreciosProgramados_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PreciosProgramados_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreciosProgramados_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PreciosProgramados_CabeceraRowChanged(Me, New PreciosProgramados_CabeceraRowChangeEvent(CType(e.Row,PreciosProgramados_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PreciosProgramados_CabeceraRowChanging(Me, New PreciosProgramados_CabeceraRowChangeEvent(CType(e.Row,PreciosProgramados_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PreciosProgramados_CabeceraRowDeleted(Me, New PreciosProgramados_CabeceraRowChangeEvent(CType(e.Row,PreciosProgramados_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PreciosProgramados_CabeceraRowDeleting(Me, New PreciosProgramados_CabeceraRowChangeEvent(CType(e.Row,PreciosProgramados_CabeceraRow), e.Action))
        End Sub

        Public Sub RemovePreciosProgramados_CabeceraRow(ByVal row As PreciosProgramados_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PreciosProgramados_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tablePreciosProgramados_Cabecera As PreciosProgramados_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePreciosProgramados_Cabecera = CType(Me.Table,PreciosProgramados_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PreciosProgramados_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePreciosProgramados_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePreciosProgramados_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'PreciosProgramados_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Cabecera.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePreciosProgramados_Cabecera.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tablePreciosProgramados_Cabecera.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreciosProgramados_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PreciosProgramados_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreciosProgramados_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePreciosProgramados_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePreciosProgramados_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class PreciosProgramados_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PreciosProgramados_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PreciosProgramados_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PreciosProgramados_CabeceraRow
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

Namespace DsPreciosProgramadosTableAdapters

    Partial Public Class PreciosProgramados_LineasTableAdapter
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

