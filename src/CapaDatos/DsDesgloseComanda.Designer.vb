Option Strict Off
Option Explicit On

' Typed DataSet DsDesgloseComanda: the breakdown of an order as the order screens show it
' (Order2.CrearDesglose builds it; App.Sales's breakdown and auto-order screens bind it): one header row, the lines
' and, under each line, its comments, supplements with their comments, menus with their comments,
' fast-food items and packs with their supplements. Amounts the screens show are formatted text.

Partial Public Class DsDesgloseComanda
    Inherits Global.System.Data.DataSet

    Private tableCabecera As CabeceraDataTable

    Private tableLineas As LineasDataTable

    Private tableComentarios_Lineas As Comentarios_LineasDataTable

    Private tableSuplementos As SuplementosDataTable

    Private tableComentarios_Suplementos As Comentarios_SuplementosDataTable

    Private tableMenus As MenusDataTable

    Private tableComentarios_Menus As Comentarios_MenusDataTable

    Private tableFastfood As FastfoodDataTable

    Private tablePacks As PacksDataTable

    Private tableSuplementos_Packs As Suplementos_PacksDataTable

    Private relationLineas_Comentarios As Global.System.Data.DataRelation

    Private relationLineas_Suplementos As Global.System.Data.DataRelation

    Private relationSuplementos_Comentarios As Global.System.Data.DataRelation

    Private relationLineas_Fastfood As Global.System.Data.DataRelation

    Private relationLineas_Menus As Global.System.Data.DataRelation

    Private relationMenus_Comentarios As Global.System.Data.DataRelation

    Private relationLineas_Packs As Global.System.Data.DataRelation

    Private relationPacks_Suplementos_Packs As Global.System.Data.DataRelation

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
    Public ReadOnly Property Cabecera() As CabeceraDataTable
        Get
            Return Me.tableCabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lineas() As LineasDataTable
        Get
            Return Me.tableLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comentarios_Lineas() As Comentarios_LineasDataTable
        Get
            Return Me.tableComentarios_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Suplementos() As SuplementosDataTable
        Get
            Return Me.tableSuplementos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comentarios_Suplementos() As Comentarios_SuplementosDataTable
        Get
            Return Me.tableComentarios_Suplementos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Menus() As MenusDataTable
        Get
            Return Me.tableMenus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comentarios_Menus() As Comentarios_MenusDataTable
        Get
            Return Me.tableComentarios_Menus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fastfood() As FastfoodDataTable
        Get
            Return Me.tableFastfood
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Packs() As PacksDataTable
        Get
            Return Me.tablePacks
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Suplementos_Packs() As Suplementos_PacksDataTable
        Get
            Return Me.tableSuplementos_Packs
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
        Dim cln As DsDesgloseComanda = CType(MyBase.Clone,DsDesgloseComanda)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCabecera = CType(MyBase.Tables("Cabecera"),CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCabecera) Is Nothing) Then
                Me.tableCabecera.InitVars
            End If
        End If
        Me.tableLineas = CType(MyBase.Tables("Lineas"),LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineas) Is Nothing) Then
                Me.tableLineas.InitVars
            End If
        End If
        Me.tableComentarios_Lineas = CType(MyBase.Tables("Comentarios_Lineas"),Comentarios_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentarios_Lineas) Is Nothing) Then
                Me.tableComentarios_Lineas.InitVars
            End If
        End If
        Me.tableSuplementos = CType(MyBase.Tables("Suplementos"),SuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuplementos) Is Nothing) Then
                Me.tableSuplementos.InitVars
            End If
        End If
        Me.tableComentarios_Suplementos = CType(MyBase.Tables("Comentarios_Suplementos"),Comentarios_SuplementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentarios_Suplementos) Is Nothing) Then
                Me.tableComentarios_Suplementos.InitVars
            End If
        End If
        Me.tableMenus = CType(MyBase.Tables("Menus"),MenusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMenus) Is Nothing) Then
                Me.tableMenus.InitVars
            End If
        End If
        Me.tableComentarios_Menus = CType(MyBase.Tables("Comentarios_Menus"),Comentarios_MenusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentarios_Menus) Is Nothing) Then
                Me.tableComentarios_Menus.InitVars
            End If
        End If
        Me.tableFastfood = CType(MyBase.Tables("Fastfood"),FastfoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFastfood) Is Nothing) Then
                Me.tableFastfood.InitVars
            End If
        End If
        Me.tablePacks = CType(MyBase.Tables("Packs"),PacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePacks) Is Nothing) Then
                Me.tablePacks.InitVars
            End If
        End If
        Me.tableSuplementos_Packs = CType(MyBase.Tables("Suplementos_Packs"),Suplementos_PacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuplementos_Packs) Is Nothing) Then
                Me.tableSuplementos_Packs.InitVars
            End If
        End If
        Me.relationLineas_Comentarios = Me.Relations("Lineas_Comentarios")
        Me.relationLineas_Suplementos = Me.Relations("Lineas_Suplementos")
        Me.relationSuplementos_Comentarios = Me.Relations("Suplementos_Comentarios")
        Me.relationLineas_Fastfood = Me.Relations("Lineas_Fastfood")
        Me.relationLineas_Menus = Me.Relations("Lineas_Menus")
        Me.relationMenus_Comentarios = Me.Relations("Menus_Comentarios")
        Me.relationLineas_Packs = Me.Relations("Lineas_Packs")
        Me.relationPacks_Suplementos_Packs = Me.Relations("Packs_Suplementos_Packs")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDesgloseComanda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDesgloseComanda.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCabecera = New CabeceraDataTable()
        MyBase.Tables.Add(Me.tableCabecera)
        Me.tableLineas = New LineasDataTable()
        MyBase.Tables.Add(Me.tableLineas)
        Me.tableComentarios_Lineas = New Comentarios_LineasDataTable()
        MyBase.Tables.Add(Me.tableComentarios_Lineas)
        Me.tableSuplementos = New SuplementosDataTable()
        MyBase.Tables.Add(Me.tableSuplementos)
        Me.tableComentarios_Suplementos = New Comentarios_SuplementosDataTable()
        MyBase.Tables.Add(Me.tableComentarios_Suplementos)
        Me.tableMenus = New MenusDataTable()
        MyBase.Tables.Add(Me.tableMenus)
        Me.tableComentarios_Menus = New Comentarios_MenusDataTable()
        MyBase.Tables.Add(Me.tableComentarios_Menus)
        Me.tableFastfood = New FastfoodDataTable()
        MyBase.Tables.Add(Me.tableFastfood)
        Me.tablePacks = New PacksDataTable()
        MyBase.Tables.Add(Me.tablePacks)
        Me.tableSuplementos_Packs = New Suplementos_PacksDataTable()
        MyBase.Tables.Add(Me.tableSuplementos_Packs)
        Me.relationLineas_Comentarios = New Global.System.Data.DataRelation("Lineas_Comentarios", New Global.System.Data.DataColumn() {Me.tableLineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableComentarios_Lineas.Linea_ComandasColumn}, false)
        Me.Relations.Add(Me.relationLineas_Comentarios)
        Me.relationLineas_Suplementos = New Global.System.Data.DataRelation("Lineas_Suplementos", New Global.System.Data.DataColumn() {Me.tableLineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableSuplementos.Linea_ComandasColumn}, false)
        Me.Relations.Add(Me.relationLineas_Suplementos)
        Me.relationSuplementos_Comentarios = New Global.System.Data.DataRelation("Suplementos_Comentarios", New Global.System.Data.DataColumn() {Me.tableSuplementos.Linea_ComandasColumn, Me.tableSuplementos.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableComentarios_Suplementos.Linea_ComandasColumn, Me.tableComentarios_Suplementos.Linea_SuplementosColumn}, false)
        Me.Relations.Add(Me.relationSuplementos_Comentarios)
        Me.relationLineas_Fastfood = New Global.System.Data.DataRelation("Lineas_Fastfood", New Global.System.Data.DataColumn() {Me.tableLineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableFastfood.Linea_ComandasColumn}, false)
        Me.Relations.Add(Me.relationLineas_Fastfood)
        Me.relationLineas_Menus = New Global.System.Data.DataRelation("Lineas_Menus", New Global.System.Data.DataColumn() {Me.tableLineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableMenus.Linea_ComandasColumn}, false)
        Me.Relations.Add(Me.relationLineas_Menus)
        Me.relationMenus_Comentarios = New Global.System.Data.DataRelation("Menus_Comentarios", New Global.System.Data.DataColumn() {Me.tableMenus.Linea_ComandasColumn, Me.tableMenus.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableComentarios_Menus.Linea_ComandasColumn, Me.tableComentarios_Menus.Linea_MenusColumn}, false)
        Me.Relations.Add(Me.relationMenus_Comentarios)
        Me.relationLineas_Packs = New Global.System.Data.DataRelation("Lineas_Packs", New Global.System.Data.DataColumn() {Me.tableLineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tablePacks.Linea_ComandasColumn}, false)
        Me.Relations.Add(Me.relationLineas_Packs)
        Me.relationPacks_Suplementos_Packs = New Global.System.Data.DataRelation("Packs_Suplementos_Packs", New Global.System.Data.DataColumn() {Me.tablePacks.Linea_ComandasColumn, Me.tablePacks.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableSuplementos_Packs.Linea_ComandasColumn, Me.tableSuplementos_Packs.Linea_PacksColumn}, false)
        Me.Relations.Add(Me.relationPacks_Suplementos_Packs)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As CabeceraRowChangeEvent)

    Public Delegate Sub LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As LineasRowChangeEvent)

    Public Delegate Sub Comentarios_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Comentarios_LineasRowChangeEvent)

    Public Delegate Sub SuplementosRowChangeEventHandler(ByVal sender As Object, ByVal e As SuplementosRowChangeEvent)

    Public Delegate Sub Comentarios_SuplementosRowChangeEventHandler(ByVal sender As Object, ByVal e As Comentarios_SuplementosRowChangeEvent)

    Public Delegate Sub MenusRowChangeEventHandler(ByVal sender As Object, ByVal e As MenusRowChangeEvent)

    Public Delegate Sub Comentarios_MenusRowChangeEventHandler(ByVal sender As Object, ByVal e As Comentarios_MenusRowChangeEvent)

    Public Delegate Sub FastfoodRowChangeEventHandler(ByVal sender As Object, ByVal e As FastfoodRowChangeEvent)

    Public Delegate Sub PacksRowChangeEventHandler(ByVal sender As Object, ByVal e As PacksRowChangeEvent)

    Public Delegate Sub Suplementos_PacksRowChangeEventHandler(ByVal sender As Object, ByVal e As Suplementos_PacksRowChangeEvent)

    Partial Public Class CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of CabeceraRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnDescuento As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cabecera"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CabeceraRow
            Get
                Return CType(Me.Rows(index),CabeceraRow)
            End Get
        End Property

        Public Event CabeceraRowChanging As CabeceraRowChangeEventHandler

        Public Event CabeceraRowChanged As CabeceraRowChangeEventHandler

        Public Event CabeceraRowDeleting As CabeceraRowChangeEventHandler

        Public Event CabeceraRowDeleted As CabeceraRowChangeEventHandler

        Public Overloads Sub AddCabeceraRow(ByVal row As CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCabeceraRow(ByVal Tipo As Decimal, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Recargo As Decimal, ByVal Descuento As Decimal, ByVal Propina As Decimal, ByVal Total As Decimal) As CabeceraRow
            Dim rowCabeceraRow As CabeceraRow = CType(Me.NewRow,CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Recargo, Descuento, Propina, Total}
            rowCabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCabeceraRow)
            Return rowCabeceraRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CabeceraDataTable = CType(MyBase.Clone,CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewCabeceraRow() As CabeceraRow
            Return CType(Me.NewRow,CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CabeceraRowChanged(Me, New CabeceraRowChangeEvent(CType(e.Row,CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CabeceraRowChanging(Me, New CabeceraRowChangeEvent(CType(e.Row,CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CabeceraRowDeleted(Me, New CabeceraRowChangeEvent(CType(e.Row,CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CabeceraRowDeleting(Me, New CabeceraRowChangeEvent(CType(e.Row,CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveCabeceraRow(ByVal row As CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableCabecera As CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCabecera = CType(Me.Table,CabeceraDataTable)
        End Sub

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.RecargoColumn) = value
            End Set
        End Property

        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.DescuentoColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.PropinaColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera.TotalColumn) = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableCabecera.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalon_BarraNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.Salon_BarraColumn)
        End Function

        Public Sub SetSalon_BarraNull()
            Me(Me.tableCabecera.Salon_BarraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_ReferenciaNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.Numero_ReferenciaColumn)
        End Function

        Public Sub SetNumero_ReferenciaNull()
            Me(Me.tableCabecera.Numero_ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecargoNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.RecargoColumn)
        End Function

        Public Sub SetRecargoNull()
            Me(Me.tableCabecera.RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.DescuentoColumn)
        End Function

        Public Sub SetDescuentoNull()
            Me(Me.tableCabecera.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableCabecera.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableCabecera.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableCabecera.TotalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CabeceraRow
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

    Partial Public Class LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasRow)

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnSuplemento As Global.System.Data.DataColumn

        Private columnDescuento As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnNormal As Global.System.Data.DataColumn

        Private columnMenu As Global.System.Data.DataColumn

        Private columnFastfood As Global.System.Data.DataColumn

        Private columnPack As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Lineas"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property NormalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormal
            End Get
        End Property

        Public ReadOnly Property MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenu
            End Get
        End Property

        Public ReadOnly Property FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastfood
            End Get
        End Property

        Public ReadOnly Property PackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPack
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasRow
            Get
                Return CType(Me.Rows(index),LineasRow)
            End Get
        End Property

        Public Event LineasRowChanging As LineasRowChangeEventHandler

        Public Event LineasRowChanged As LineasRowChangeEventHandler

        Public Event LineasRowDeleting As LineasRowChangeEventHandler

        Public Event LineasRowDeleted As LineasRowChangeEventHandler

        Public Overloads Sub AddLineasRow(ByVal row As LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasRow(ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Precio As String, ByVal Suplemento As String, ByVal Descuento As String, ByVal Total As String, ByVal Normal As Boolean, ByVal Menu As Boolean, ByVal Fastfood As Boolean, ByVal Pack As Boolean) As LineasRow
            Dim rowLineasRow As LineasRow = CType(Me.NewRow,LineasRow)
            Dim columnValuesArray() As Object = New Object() {Linea, Unidades, Descripcion, Precio, Suplemento, Descuento, Total, Normal, Menu, Fastfood, Pack}
            rowLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasRow)
            Return rowLineasRow
        End Function

        Public Function FindByLinea(ByVal Linea As Decimal) As LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea}),LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasDataTable = CType(MyBase.Clone,LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnNormal = MyBase.Columns("Normal")
            Me.columnMenu = MyBase.Columns("Menu")
            Me.columnFastfood = MyBase.Columns("Fastfood")
            Me.columnPack = MyBase.Columns("Pack")
        End Sub

        Private Sub InitClass()
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnNormal = New Global.System.Data.DataColumn("Normal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormal)
            Me.columnMenu = New Global.System.Data.DataColumn("Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenu)
            Me.columnFastfood = New Global.System.Data.DataColumn("Fastfood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastfood)
            Me.columnPack = New Global.System.Data.DataColumn("Pack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPack)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewLineasRow() As LineasRow
            Return CType(Me.NewRow,LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LineasRowChanged(Me, New LineasRowChangeEvent(CType(e.Row,LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LineasRowChanging(Me, New LineasRowChangeEvent(CType(e.Row,LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LineasRowDeleted(Me, New LineasRowChangeEvent(CType(e.Row,LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LineasRowDeleting(Me, New LineasRowChangeEvent(CType(e.Row,LineasRow), e.Action))
        End Sub

        Public Sub RemoveLineasRow(ByVal row As LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class LineasRow
        Inherits Global.System.Data.DataRow

        Private tableLineas As LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineas = CType(Me.Table,LineasDataTable)
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Precio() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas.PrecioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Suplemento() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas.SuplementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.SuplementoColumn) = value
            End Set
        End Property

        Public Property Descuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas.DescuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.DescuentoColumn) = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.TotalColumn) = value
            End Set
        End Property

        Public Property Normal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLineas.NormalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Normal' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.NormalColumn) = value
            End Set
        End Property

        Public Property Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLineas.MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menu' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.MenuColumn) = value
            End Set
        End Property

        Public Property Fastfood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLineas.FastfoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fastfood' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.FastfoodColumn) = value
            End Set
        End Property

        Public Property Pack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLineas.PackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pack' in table 'Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas.PackColumn) = value
            End Set
        End Property

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableLineas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableLineas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableLineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableLineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableLineas.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableLineas.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSuplementoNull() As Boolean
            Return Me.IsNull(Me.tableLineas.SuplementoColumn)
        End Function

        Public Sub SetSuplementoNull()
            Me(Me.tableLineas.SuplementoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableLineas.DescuentoColumn)
        End Function

        Public Sub SetDescuentoNull()
            Me(Me.tableLineas.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableLineas.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableLineas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNormalNull() As Boolean
            Return Me.IsNull(Me.tableLineas.NormalColumn)
        End Function

        Public Sub SetNormalNull()
            Me(Me.tableLineas.NormalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMenuNull() As Boolean
            Return Me.IsNull(Me.tableLineas.MenuColumn)
        End Function

        Public Sub SetMenuNull()
            Me(Me.tableLineas.MenuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFastfoodNull() As Boolean
            Return Me.IsNull(Me.tableLineas.FastfoodColumn)
        End Function

        Public Sub SetFastfoodNull()
            Me(Me.tableLineas.FastfoodColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPackNull() As Boolean
            Return Me.IsNull(Me.tableLineas.PackColumn)
        End Function

        Public Sub SetPackNull()
            Me(Me.tableLineas.PackColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LineasRow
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

    Partial Public Class Comentarios_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comentarios_LineasRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comentarios_Lineas"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comentarios_LineasRow
            Get
                Return CType(Me.Rows(index),Comentarios_LineasRow)
            End Get
        End Property

        Public Event Comentarios_LineasRowChanging As Comentarios_LineasRowChangeEventHandler

        Public Event Comentarios_LineasRowChanged As Comentarios_LineasRowChangeEventHandler

        Public Event Comentarios_LineasRowDeleting As Comentarios_LineasRowChangeEventHandler

        Public Event Comentarios_LineasRowDeleted As Comentarios_LineasRowChangeEventHandler

        Public Overloads Sub AddComentarios_LineasRow(ByVal row As Comentarios_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComentarios_LineasRow(ByVal Linea_Comandas As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Comentarios_LineasRow
            Dim rowComentarios_LineasRow As Comentarios_LineasRow = CType(Me.NewRow,Comentarios_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea, Unidades, Descripcion}
            rowComentarios_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentarios_LineasRow)
            Return rowComentarios_LineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comentarios_LineasDataTable = CType(MyBase.Clone,Comentarios_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comentarios_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewComentarios_LineasRow() As Comentarios_LineasRow
            Return CType(Me.NewRow,Comentarios_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comentarios_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comentarios_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comentarios_LineasRowChanged(Me, New Comentarios_LineasRowChangeEvent(CType(e.Row,Comentarios_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comentarios_LineasRowChanging(Me, New Comentarios_LineasRowChangeEvent(CType(e.Row,Comentarios_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comentarios_LineasRowDeleted(Me, New Comentarios_LineasRowChangeEvent(CType(e.Row,Comentarios_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comentarios_LineasRowDeleting(Me, New Comentarios_LineasRowChangeEvent(CType(e.Row,Comentarios_LineasRow), e.Action))
        End Sub

        Public Sub RemoveComentarios_LineasRow(ByVal row As Comentarios_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comentarios_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableComentarios_Lineas As Comentarios_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentarios_Lineas = CType(Me.Table,Comentarios_LineasDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Comentarios_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comentarios_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comentarios_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comentarios_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableComentarios_Lineas.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableComentarios_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableComentarios_Lineas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComentarios_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Comentarios_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comentarios_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comentarios_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comentarios_LineasRow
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

    Partial Public Class SuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of SuplementosRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Suplementos"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SuplementosRow
            Get
                Return CType(Me.Rows(index),SuplementosRow)
            End Get
        End Property

        Public Event SuplementosRowChanging As SuplementosRowChangeEventHandler

        Public Event SuplementosRowChanged As SuplementosRowChangeEventHandler

        Public Event SuplementosRowDeleting As SuplementosRowChangeEventHandler

        Public Event SuplementosRowDeleted As SuplementosRowChangeEventHandler

        Public Overloads Sub AddSuplementosRow(ByVal row As SuplementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSuplementosRow(ByVal Linea_Comandas As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Precio As String, ByVal Total As String) As SuplementosRow
            Dim rowSuplementosRow As SuplementosRow = CType(Me.NewRow,SuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea, Unidades, Descripcion, Precio, Total}
            rowSuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSuplementosRow)
            Return rowSuplementosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SuplementosDataTable = CType(MyBase.Clone,SuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SuplementosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewSuplementosRow() As SuplementosRow
            Return CType(Me.NewRow,SuplementosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SuplementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SuplementosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SuplementosRowChanged(Me, New SuplementosRowChangeEvent(CType(e.Row,SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SuplementosRowChanging(Me, New SuplementosRowChangeEvent(CType(e.Row,SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SuplementosRowDeleted(Me, New SuplementosRowChangeEvent(CType(e.Row,SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SuplementosRowDeleting(Me, New SuplementosRowChangeEvent(CType(e.Row,SuplementosRow), e.Action))
        End Sub

        Public Sub RemoveSuplementosRow(ByVal row As SuplementosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableSuplementos As SuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSuplementos = CType(Me.Table,SuplementosDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Precio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos.PrecioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos.PrecioColumn) = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos.TotalColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableSuplementos.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableSuplementos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableSuplementos.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableSuplementos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableSuplementos.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableSuplementos.TotalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SuplementosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SuplementosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SuplementosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SuplementosRow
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

    Partial Public Class Comentarios_SuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comentarios_SuplementosRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea_Suplementos As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comentarios_Suplementos"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property Linea_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Suplementos
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comentarios_SuplementosRow
            Get
                Return CType(Me.Rows(index),Comentarios_SuplementosRow)
            End Get
        End Property

        Public Event Comentarios_SuplementosRowChanging As Comentarios_SuplementosRowChangeEventHandler

        Public Event Comentarios_SuplementosRowChanged As Comentarios_SuplementosRowChangeEventHandler

        Public Event Comentarios_SuplementosRowDeleting As Comentarios_SuplementosRowChangeEventHandler

        Public Event Comentarios_SuplementosRowDeleted As Comentarios_SuplementosRowChangeEventHandler

        Public Overloads Sub AddComentarios_SuplementosRow(ByVal row As Comentarios_SuplementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComentarios_SuplementosRow(ByVal Linea_Comandas As Decimal, ByVal Linea_Suplementos As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Comentarios_SuplementosRow
            Dim rowComentarios_SuplementosRow As Comentarios_SuplementosRow = CType(Me.NewRow,Comentarios_SuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea_Suplementos, Linea, Unidades, Descripcion}
            rowComentarios_SuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentarios_SuplementosRow)
            Return rowComentarios_SuplementosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comentarios_SuplementosDataTable = CType(MyBase.Clone,Comentarios_SuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comentarios_SuplementosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea_Suplementos = MyBase.Columns("Linea_Suplementos")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea_Suplementos = New Global.System.Data.DataColumn("Linea_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Suplementos)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewComentarios_SuplementosRow() As Comentarios_SuplementosRow
            Return CType(Me.NewRow,Comentarios_SuplementosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comentarios_SuplementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comentarios_SuplementosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comentarios_SuplementosRowChanged(Me, New Comentarios_SuplementosRowChangeEvent(CType(e.Row,Comentarios_SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comentarios_SuplementosRowChanging(Me, New Comentarios_SuplementosRowChangeEvent(CType(e.Row,Comentarios_SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comentarios_SuplementosRowDeleted(Me, New Comentarios_SuplementosRowChangeEvent(CType(e.Row,Comentarios_SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comentarios_SuplementosRowDeleting(Me, New Comentarios_SuplementosRowChangeEvent(CType(e.Row,Comentarios_SuplementosRow), e.Action))
        End Sub

        Public Sub RemoveComentarios_SuplementosRow(ByVal row As Comentarios_SuplementosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comentarios_SuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableComentarios_Suplementos As Comentarios_SuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentarios_Suplementos = CType(Me.Table,Comentarios_SuplementosDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Suplementos.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Comentarios_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Suplementos.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea_Suplementos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Suplementos.Linea_SuplementosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Suplementos' in table 'Comentarios_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Suplementos.Linea_SuplementosColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Suplementos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comentarios_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Suplementos.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Suplementos.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comentarios_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Suplementos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Suplementos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comentarios_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Suplementos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Suplementos.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableComentarios_Suplementos.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLinea_SuplementosNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Suplementos.Linea_SuplementosColumn)
        End Function

        Public Sub SetLinea_SuplementosNull()
            Me(Me.tableComentarios_Suplementos.Linea_SuplementosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Suplementos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableComentarios_Suplementos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Suplementos.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableComentarios_Suplementos.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Suplementos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComentarios_Suplementos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Comentarios_SuplementosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comentarios_SuplementosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comentarios_SuplementosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comentarios_SuplementosRow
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

    Partial Public Class MenusDataTable
        Inherits Global.System.Data.TypedTableBase(Of MenusRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnSuplemento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Menus"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MenusRow
            Get
                Return CType(Me.Rows(index),MenusRow)
            End Get
        End Property

        Public Event MenusRowChanging As MenusRowChangeEventHandler

        Public Event MenusRowChanged As MenusRowChangeEventHandler

        Public Event MenusRowDeleting As MenusRowChangeEventHandler

        Public Event MenusRowDeleted As MenusRowChangeEventHandler

        Public Overloads Sub AddMenusRow(ByVal row As MenusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddMenusRow(ByVal Linea_Comandas As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Suplemento As String) As MenusRow
            Dim rowMenusRow As MenusRow = CType(Me.NewRow,MenusRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea, Unidades, Descripcion, Suplemento}
            rowMenusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMenusRow)
            Return rowMenusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MenusDataTable = CType(MyBase.Clone,MenusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MenusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
        End Sub

        Public Function NewMenusRow() As MenusRow
            Return CType(Me.NewRow,MenusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MenusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MenusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MenusRowChanged(Me, New MenusRowChangeEvent(CType(e.Row,MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MenusRowChanging(Me, New MenusRowChangeEvent(CType(e.Row,MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MenusRowDeleted(Me, New MenusRowChangeEvent(CType(e.Row,MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MenusRowDeleting(Me, New MenusRowChangeEvent(CType(e.Row,MenusRow), e.Action))
        End Sub

        Public Sub RemoveMenusRow(ByVal row As MenusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MenusRow
        Inherits Global.System.Data.DataRow

        Private tableMenus As MenusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMenus = CType(Me.Table,MenusDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenus.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenus.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenus.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenus.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenus.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenus.DescripcionColumn) = value
            End Set
        End Property

        Public Property Suplemento() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenus.SuplementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenus.SuplementoColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableMenus.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableMenus.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableMenus.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableMenus.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableMenus.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableMenus.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMenus.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableMenus.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSuplementoNull() As Boolean
            Return Me.IsNull(Me.tableMenus.SuplementoColumn)
        End Function

        Public Sub SetSuplementoNull()
            Me(Me.tableMenus.SuplementoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class MenusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MenusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MenusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MenusRow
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

    Partial Public Class Comentarios_MenusDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comentarios_MenusRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea_Menus As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comentarios_Menus"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property Linea_MenusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Menus
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comentarios_MenusRow
            Get
                Return CType(Me.Rows(index),Comentarios_MenusRow)
            End Get
        End Property

        Public Event Comentarios_MenusRowChanging As Comentarios_MenusRowChangeEventHandler

        Public Event Comentarios_MenusRowChanged As Comentarios_MenusRowChangeEventHandler

        Public Event Comentarios_MenusRowDeleting As Comentarios_MenusRowChangeEventHandler

        Public Event Comentarios_MenusRowDeleted As Comentarios_MenusRowChangeEventHandler

        Public Overloads Sub AddComentarios_MenusRow(ByVal row As Comentarios_MenusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComentarios_MenusRow(ByVal Linea_Comandas As Decimal, ByVal Linea_Menus As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Comentarios_MenusRow
            Dim rowComentarios_MenusRow As Comentarios_MenusRow = CType(Me.NewRow,Comentarios_MenusRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea_Menus, Linea, Unidades, Descripcion}
            rowComentarios_MenusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentarios_MenusRow)
            Return rowComentarios_MenusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comentarios_MenusDataTable = CType(MyBase.Clone,Comentarios_MenusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comentarios_MenusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea_Menus = MyBase.Columns("Linea_Menus")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea_Menus = New Global.System.Data.DataColumn("Linea_Menus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Menus)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewComentarios_MenusRow() As Comentarios_MenusRow
            Return CType(Me.NewRow,Comentarios_MenusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comentarios_MenusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comentarios_MenusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comentarios_MenusRowChanged(Me, New Comentarios_MenusRowChangeEvent(CType(e.Row,Comentarios_MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comentarios_MenusRowChanging(Me, New Comentarios_MenusRowChangeEvent(CType(e.Row,Comentarios_MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comentarios_MenusRowDeleted(Me, New Comentarios_MenusRowChangeEvent(CType(e.Row,Comentarios_MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comentarios_MenusRowDeleting(Me, New Comentarios_MenusRowChangeEvent(CType(e.Row,Comentarios_MenusRow), e.Action))
        End Sub

        Public Sub RemoveComentarios_MenusRow(ByVal row As Comentarios_MenusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comentarios_MenusRow
        Inherits Global.System.Data.DataRow

        Private tableComentarios_Menus As Comentarios_MenusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentarios_Menus = CType(Me.Table,Comentarios_MenusDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Menus.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Comentarios_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Menus.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea_Menus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Menus.Linea_MenusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Menus' in table 'Comentarios_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Menus.Linea_MenusColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Menus.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comentarios_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Menus.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Menus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comentarios_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Menus.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Menus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comentarios_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Menus.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Menus.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableComentarios_Menus.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLinea_MenusNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Menus.Linea_MenusColumn)
        End Function

        Public Sub SetLinea_MenusNull()
            Me(Me.tableComentarios_Menus.Linea_MenusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Menus.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableComentarios_Menus.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Menus.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableComentarios_Menus.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Menus.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComentarios_Menus.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Comentarios_MenusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comentarios_MenusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comentarios_MenusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comentarios_MenusRow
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

    Partial Public Class FastfoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of FastfoodRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Fastfood"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As FastfoodRow
            Get
                Return CType(Me.Rows(index),FastfoodRow)
            End Get
        End Property

        Public Event FastfoodRowChanging As FastfoodRowChangeEventHandler

        Public Event FastfoodRowChanged As FastfoodRowChangeEventHandler

        Public Event FastfoodRowDeleting As FastfoodRowChangeEventHandler

        Public Event FastfoodRowDeleted As FastfoodRowChangeEventHandler

        Public Overloads Sub AddFastfoodRow(ByVal row As FastfoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFastfoodRow(ByVal Linea_Comandas As Decimal, ByVal Linea As Decimal, ByVal Unidades As String, ByVal Descripcion As String) As FastfoodRow
            Dim rowFastfoodRow As FastfoodRow = CType(Me.NewRow,FastfoodRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea, Unidades, Descripcion}
            rowFastfoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFastfoodRow)
            Return rowFastfoodRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FastfoodDataTable = CType(MyBase.Clone,FastfoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FastfoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewFastfoodRow() As FastfoodRow
            Return CType(Me.NewRow,FastfoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FastfoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FastfoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FastfoodRowChanged(Me, New FastfoodRowChangeEvent(CType(e.Row,FastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FastfoodRowChanging(Me, New FastfoodRowChangeEvent(CType(e.Row,FastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FastfoodRowDeleted(Me, New FastfoodRowChangeEvent(CType(e.Row,FastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FastfoodRowDeleting(Me, New FastfoodRowChangeEvent(CType(e.Row,FastfoodRow), e.Action))
        End Sub

        Public Sub RemoveFastfoodRow(ByVal row As FastfoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FastfoodRow
        Inherits Global.System.Data.DataRow

        Private tableFastfood As FastfoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFastfood = CType(Me.Table,FastfoodDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFastfood.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFastfood.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFastfood.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFastfood.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As String
            Get
                Try 
                    Return CType(Me(Me.tableFastfood.UnidadesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFastfood.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFastfood.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFastfood.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableFastfood.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableFastfood.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableFastfood.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableFastfood.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableFastfood.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableFastfood.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFastfood.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableFastfood.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class FastfoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FastfoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FastfoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FastfoodRow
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

    Partial Public Class PacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of PacksRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Packs"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PacksRow
            Get
                Return CType(Me.Rows(index),PacksRow)
            End Get
        End Property

        Public Event PacksRowChanging As PacksRowChangeEventHandler

        Public Event PacksRowChanged As PacksRowChangeEventHandler

        Public Event PacksRowDeleting As PacksRowChangeEventHandler

        Public Event PacksRowDeleted As PacksRowChangeEventHandler

        Public Overloads Sub AddPacksRow(ByVal row As PacksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPacksRow(ByVal Linea_Comandas As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Precio As String, ByVal Total As String) As PacksRow
            Dim rowPacksRow As PacksRow = CType(Me.NewRow,PacksRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea, Unidades, Descripcion, Precio, Total}
            rowPacksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPacksRow)
            Return rowPacksRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PacksDataTable = CType(MyBase.Clone,PacksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PacksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewPacksRow() As PacksRow
            Return CType(Me.NewRow,PacksRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PacksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PacksRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PacksRowChanged(Me, New PacksRowChangeEvent(CType(e.Row,PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PacksRowChanging(Me, New PacksRowChangeEvent(CType(e.Row,PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PacksRowDeleted(Me, New PacksRowChangeEvent(CType(e.Row,PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PacksRowDeleting(Me, New PacksRowChangeEvent(CType(e.Row,PacksRow), e.Action))
        End Sub

        Public Sub RemovePacksRow(ByVal row As PacksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PacksRow
        Inherits Global.System.Data.DataRow

        Private tablePacks As PacksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePacks = CType(Me.Table,PacksDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePacks.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacks.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePacks.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacks.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePacks.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacks.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacks.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacks.DescripcionColumn) = value
            End Set
        End Property

        Public Property Precio() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacks.PrecioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacks.PrecioColumn) = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacks.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacks.TotalColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tablePacks.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tablePacks.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePacks.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePacks.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tablePacks.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tablePacks.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePacks.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePacks.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePacks.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tablePacks.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tablePacks.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tablePacks.TotalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class PacksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PacksRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PacksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PacksRow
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

    Partial Public Class Suplementos_PacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of Suplementos_PacksRow)

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnLinea_Packs As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Suplementos_Packs"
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

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property Linea_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Packs
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Suplementos_PacksRow
            Get
                Return CType(Me.Rows(index),Suplementos_PacksRow)
            End Get
        End Property

        Public Event Suplementos_PacksRowChanging As Suplementos_PacksRowChangeEventHandler

        Public Event Suplementos_PacksRowChanged As Suplementos_PacksRowChangeEventHandler

        Public Event Suplementos_PacksRowDeleting As Suplementos_PacksRowChangeEventHandler

        Public Event Suplementos_PacksRowDeleted As Suplementos_PacksRowChangeEventHandler

        Public Overloads Sub AddSuplementos_PacksRow(ByVal row As Suplementos_PacksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSuplementos_PacksRow(ByVal Linea_Comandas As Decimal, ByVal Linea_Packs As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Precio As String, ByVal Total As String) As Suplementos_PacksRow
            Dim rowSuplementos_PacksRow As Suplementos_PacksRow = CType(Me.NewRow,Suplementos_PacksRow)
            Dim columnValuesArray() As Object = New Object() {Linea_Comandas, Linea_Packs, Linea, Unidades, Descripcion, Precio, Total}
            rowSuplementos_PacksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSuplementos_PacksRow)
            Return rowSuplementos_PacksRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Suplementos_PacksDataTable = CType(MyBase.Clone,Suplementos_PacksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Suplementos_PacksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnLinea_Packs = MyBase.Columns("Linea_Packs")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnLinea_Packs = New Global.System.Data.DataColumn("Linea_Packs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Packs)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewSuplementos_PacksRow() As Suplementos_PacksRow
            Return CType(Me.NewRow,Suplementos_PacksRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Suplementos_PacksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Suplementos_PacksRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Suplementos_PacksRowChanged(Me, New Suplementos_PacksRowChangeEvent(CType(e.Row,Suplementos_PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Suplementos_PacksRowChanging(Me, New Suplementos_PacksRowChangeEvent(CType(e.Row,Suplementos_PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Suplementos_PacksRowDeleted(Me, New Suplementos_PacksRowChangeEvent(CType(e.Row,Suplementos_PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Suplementos_PacksRowDeleting(Me, New Suplementos_PacksRowChangeEvent(CType(e.Row,Suplementos_PacksRow), e.Action))
        End Sub

        Public Sub RemoveSuplementos_PacksRow(ByVal row As Suplementos_PacksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Suplementos_PacksRow
        Inherits Global.System.Data.DataRow

        Private tableSuplementos_Packs As Suplementos_PacksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSuplementos_Packs = CType(Me.Table,Suplementos_PacksDataTable)
        End Sub

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Linea_Packs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.Linea_PacksColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Packs' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.Linea_PacksColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.DescripcionColumn) = value
            End Set
        End Property

        Public Property Precio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.PrecioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.PrecioColumn) = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuplementos_Packs.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Suplementos_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuplementos_Packs.TotalColumn) = value
            End Set
        End Property

        Public Function IsLinea_ComandasNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.Linea_ComandasColumn)
        End Function

        Public Sub SetLinea_ComandasNull()
            Me(Me.tableSuplementos_Packs.Linea_ComandasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLinea_PacksNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.Linea_PacksColumn)
        End Function

        Public Sub SetLinea_PacksNull()
            Me(Me.tableSuplementos_Packs.Linea_PacksColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableSuplementos_Packs.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableSuplementos_Packs.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableSuplementos_Packs.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableSuplementos_Packs.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSuplementos_Packs.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableSuplementos_Packs.TotalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Suplementos_PacksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Suplementos_PacksRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Suplementos_PacksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Suplementos_PacksRow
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
