Option Strict Off
Option Explicit On

' Typed DataSet DsPerfil_Suplementos (supplement profiles: header, article lines, language lines),
' which FormsBasicos's SupplementProfileForm binds and no file holds, written in the designer's shape from the
' columns the form and the callers use.

Partial Public Class DsPerfil_Suplementos
    Inherits Global.System.Data.DataSet

    Private tablePerfil_Suplementos_Cabecera As Perfil_Suplementos_CabeceraDataTable

    Private tablePerfil_Suplementos_Lineas As Perfil_Suplementos_LineasDataTable

    Private tablePerfil_Suplementos_Idiomas As Perfil_Suplementos_IdiomasDataTable

    Private relationFK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera As Global.System.Data.DataRelation

    Private relationFK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera As Global.System.Data.DataRelation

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
    Public ReadOnly Property Perfil_Suplementos_Cabecera() As Perfil_Suplementos_CabeceraDataTable
        Get
            Return Me.tablePerfil_Suplementos_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perfil_Suplementos_Lineas() As Perfil_Suplementos_LineasDataTable
        Get
            Return Me.tablePerfil_Suplementos_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perfil_Suplementos_Idiomas() As Perfil_Suplementos_IdiomasDataTable
        Get
            Return Me.tablePerfil_Suplementos_Idiomas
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
        Dim cln As DsPerfil_Suplementos = CType(MyBase.Clone,DsPerfil_Suplementos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePerfil_Suplementos_Cabecera = CType(MyBase.Tables("Perfil_Suplementos_Cabecera"),Perfil_Suplementos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_Suplementos_Cabecera) Is Nothing) Then
                Me.tablePerfil_Suplementos_Cabecera.InitVars
            End If
        End If
        Me.tablePerfil_Suplementos_Lineas = CType(MyBase.Tables("Perfil_Suplementos_Lineas"),Perfil_Suplementos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_Suplementos_Lineas) Is Nothing) Then
                Me.tablePerfil_Suplementos_Lineas.InitVars
            End If
        End If
        Me.tablePerfil_Suplementos_Idiomas = CType(MyBase.Tables("Perfil_Suplementos_Idiomas"),Perfil_Suplementos_IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_Suplementos_Idiomas) Is Nothing) Then
                Me.tablePerfil_Suplementos_Idiomas.InitVars
            End If
        End If
        Me.relationFK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera = Me.Relations("FK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera")
        Me.relationFK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera = Me.Relations("FK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfil_Suplementos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfil_Suplementos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePerfil_Suplementos_Cabecera = New Perfil_Suplementos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePerfil_Suplementos_Cabecera)
        Me.tablePerfil_Suplementos_Lineas = New Perfil_Suplementos_LineasDataTable()
        MyBase.Tables.Add(Me.tablePerfil_Suplementos_Lineas)
        Me.tablePerfil_Suplementos_Idiomas = New Perfil_Suplementos_IdiomasDataTable()
        MyBase.Tables.Add(Me.tablePerfil_Suplementos_Idiomas)
        Me.relationFK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera = New Global.System.Data.DataRelation("FK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera", New Global.System.Data.DataColumn() {Me.tablePerfil_Suplementos_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePerfil_Suplementos_Lineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Perfil_Suplementos_Lineas_Perfil_Suplementos_Cabecera)
        Me.relationFK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera = New Global.System.Data.DataRelation("FK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera", New Global.System.Data.DataColumn() {Me.tablePerfil_Suplementos_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePerfil_Suplementos_Idiomas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Perfil_Suplementos_Idiomas_Perfil_Suplementos_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Perfil_Suplementos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_Suplementos_CabeceraRowChangeEvent)

    Partial Public Class Perfil_Suplementos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_Suplementos_CabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDescripcion_SyleNex As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_Suplementos_Cabecera"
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

        Public ReadOnly Property Descripcion_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_SyleNex
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_Suplementos_CabeceraRow
            Get
                Return CType(Me.Rows(index),Perfil_Suplementos_CabeceraRow)
            End Get
        End Property

        Public Event Perfil_Suplementos_CabeceraRowChanging As Perfil_Suplementos_CabeceraRowChangeEventHandler

        Public Event Perfil_Suplementos_CabeceraRowChanged As Perfil_Suplementos_CabeceraRowChangeEventHandler

        Public Event Perfil_Suplementos_CabeceraRowDeleting As Perfil_Suplementos_CabeceraRowChangeEventHandler

        Public Event Perfil_Suplementos_CabeceraRowDeleted As Perfil_Suplementos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddPerfil_Suplementos_CabeceraRow(ByVal row As Perfil_Suplementos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Perfil_Suplementos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Perfil_Suplementos_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_Suplementos_CabeceraDataTable = CType(MyBase.Clone,Perfil_Suplementos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_Suplementos_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_SyleNex = MyBase.Columns("Descripcion_SyleNex")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_SyleNex = New Global.System.Data.DataColumn("Descripcion_SyleNex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_SyleNex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPerfil_Suplementos_CabeceraRow() As Perfil_Suplementos_CabeceraRow
            Return CType(Me.NewRow,Perfil_Suplementos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_Suplementos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_Suplementos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfil_Suplementos_CabeceraRowChanged(Me, New Perfil_Suplementos_CabeceraRowChangeEvent(CType(e.Row,Perfil_Suplementos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfil_Suplementos_CabeceraRowChanging(Me, New Perfil_Suplementos_CabeceraRowChangeEvent(CType(e.Row,Perfil_Suplementos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfil_Suplementos_CabeceraRowDeleted(Me, New Perfil_Suplementos_CabeceraRowChangeEvent(CType(e.Row,Perfil_Suplementos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_Suplementos_CabeceraRowDeleting(Me, New Perfil_Suplementos_CabeceraRowChangeEvent(CType(e.Row,Perfil_Suplementos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemovePerfil_Suplementos_CabeceraRow(ByVal row As Perfil_Suplementos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_Suplementos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tablePerfil_Suplementos_Cabecera As Perfil_Suplementos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_Suplementos_Cabecera = CType(Me.Table,Perfil_Suplementos_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfil_Suplementos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Perfil_Suplementos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_SyleNex() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Cabecera.Descripcion_SyleNexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_SyleNex' in table 'Perfil_Suplementos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Cabecera.Descripcion_SyleNexColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePerfil_Suplementos_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_SyleNexNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Cabecera.Descripcion_SyleNexColumn)
        End Function

        Public Sub SetDescripcion_SyleNexNull()
            Me(Me.tablePerfil_Suplementos_Cabecera.Descripcion_SyleNexColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Perfil_Suplementos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfil_Suplementos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_Suplementos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_Suplementos_CabeceraRow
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

    Public Delegate Sub Perfil_Suplementos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_Suplementos_LineasRowChangeEvent)

    Partial Public Class Perfil_Suplementos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_Suplementos_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnSuplemento_Incluido As Global.System.Data.DataColumn

        Private columnSumarPrecioAlAnyadir As Global.System.Data.DataColumn

        Private columnRestarPrecioAlQuitar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_Suplementos_Lineas"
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

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property Suplemento_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento_Incluido
            End Get
        End Property

        Public ReadOnly Property SumarPrecioAlAnyadirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumarPrecioAlAnyadir
            End Get
        End Property

        Public ReadOnly Property RestarPrecioAlQuitarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestarPrecioAlQuitar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_Suplementos_LineasRow
            Get
                Return CType(Me.Rows(index),Perfil_Suplementos_LineasRow)
            End Get
        End Property

        Public Event Perfil_Suplementos_LineasRowChanging As Perfil_Suplementos_LineasRowChangeEventHandler

        Public Event Perfil_Suplementos_LineasRowChanged As Perfil_Suplementos_LineasRowChangeEventHandler

        Public Event Perfil_Suplementos_LineasRowDeleting As Perfil_Suplementos_LineasRowChangeEventHandler

        Public Event Perfil_Suplementos_LineasRowDeleted As Perfil_Suplementos_LineasRowChangeEventHandler

        Public Overloads Sub AddPerfil_Suplementos_LineasRow(ByVal row As Perfil_Suplementos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Perfil_Suplementos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Perfil_Suplementos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_Suplementos_LineasDataTable = CType(MyBase.Clone,Perfil_Suplementos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_Suplementos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnSuplemento_Incluido = MyBase.Columns("Suplemento_Incluido")
            Me.columnSumarPrecioAlAnyadir = MyBase.Columns("SumarPrecioAlAnyadir")
            Me.columnRestarPrecioAlQuitar = MyBase.Columns("RestarPrecioAlQuitar")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnSuplemento_Incluido = New Global.System.Data.DataColumn("Suplemento_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento_Incluido)
            Me.columnSumarPrecioAlAnyadir = New Global.System.Data.DataColumn("SumarPrecioAlAnyadir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumarPrecioAlAnyadir)
            Me.columnRestarPrecioAlQuitar = New Global.System.Data.DataColumn("RestarPrecioAlQuitar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestarPrecioAlQuitar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfil_Suplementos_LineasRow() As Perfil_Suplementos_LineasRow
            Return CType(Me.NewRow,Perfil_Suplementos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_Suplementos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_Suplementos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfil_Suplementos_LineasRowChanged(Me, New Perfil_Suplementos_LineasRowChangeEvent(CType(e.Row,Perfil_Suplementos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfil_Suplementos_LineasRowChanging(Me, New Perfil_Suplementos_LineasRowChangeEvent(CType(e.Row,Perfil_Suplementos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfil_Suplementos_LineasRowDeleted(Me, New Perfil_Suplementos_LineasRowChangeEvent(CType(e.Row,Perfil_Suplementos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_Suplementos_LineasRowDeleting(Me, New Perfil_Suplementos_LineasRowChangeEvent(CType(e.Row,Perfil_Suplementos_LineasRow), e.Action))
        End Sub

        Public Sub RemovePerfil_Suplementos_LineasRow(ByVal row As Perfil_Suplementos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_Suplementos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePerfil_Suplementos_Lineas As Perfil_Suplementos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_Suplementos_Lineas = CType(Me.Table,Perfil_Suplementos_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfil_Suplementos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Perfil_Suplementos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Perfil_Suplementos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Suplemento_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Lineas.Suplemento_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento_Incluido' in table 'Perfil_Suplementos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Lineas.Suplemento_IncluidoColumn) = value
            End Set
        End Property

        Public Property SumarPrecioAlAnyadir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Lineas.SumarPrecioAlAnyadirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumarPrecioAlAnyadir' in table 'Perfil_Suplementos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Lineas.SumarPrecioAlAnyadirColumn) = value
            End Set
        End Property

        Public Property RestarPrecioAlQuitar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Lineas.RestarPrecioAlQuitarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RestarPrecioAlQuitar' in table 'Perfil_Suplementos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Lineas.RestarPrecioAlQuitarColumn) = value
            End Set
        End Property

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tablePerfil_Suplementos_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSuplemento_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Lineas.Suplemento_IncluidoColumn)
        End Function

        Public Sub SetSuplemento_IncluidoNull()
            Me(Me.tablePerfil_Suplementos_Lineas.Suplemento_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSumarPrecioAlAnyadirNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Lineas.SumarPrecioAlAnyadirColumn)
        End Function

        Public Sub SetSumarPrecioAlAnyadirNull()
            Me(Me.tablePerfil_Suplementos_Lineas.SumarPrecioAlAnyadirColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRestarPrecioAlQuitarNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Lineas.RestarPrecioAlQuitarColumn)
        End Function

        Public Sub SetRestarPrecioAlQuitarNull()
            Me(Me.tablePerfil_Suplementos_Lineas.RestarPrecioAlQuitarColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Perfil_Suplementos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfil_Suplementos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_Suplementos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_Suplementos_LineasRow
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

    Public Delegate Sub Perfil_Suplementos_IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_Suplementos_IdiomasRowChangeEvent)

    Partial Public Class Perfil_Suplementos_IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_Suplementos_IdiomasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo_Idioma As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_Suplementos_Idiomas"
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

        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_Suplementos_IdiomasRow
            Get
                Return CType(Me.Rows(index),Perfil_Suplementos_IdiomasRow)
            End Get
        End Property

        Public Event Perfil_Suplementos_IdiomasRowChanging As Perfil_Suplementos_IdiomasRowChangeEventHandler

        Public Event Perfil_Suplementos_IdiomasRowChanged As Perfil_Suplementos_IdiomasRowChangeEventHandler

        Public Event Perfil_Suplementos_IdiomasRowDeleting As Perfil_Suplementos_IdiomasRowChangeEventHandler

        Public Event Perfil_Suplementos_IdiomasRowDeleted As Perfil_Suplementos_IdiomasRowChangeEventHandler

        Public Overloads Sub AddPerfil_Suplementos_IdiomasRow(ByVal row As Perfil_Suplementos_IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Perfil_Suplementos_IdiomasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Perfil_Suplementos_IdiomasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_Suplementos_IdiomasDataTable = CType(MyBase.Clone,Perfil_Suplementos_IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_Suplementos_IdiomasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfil_Suplementos_IdiomasRow() As Perfil_Suplementos_IdiomasRow
            Return CType(Me.NewRow,Perfil_Suplementos_IdiomasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_Suplementos_IdiomasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_Suplementos_IdiomasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfil_Suplementos_IdiomasRowChanged(Me, New Perfil_Suplementos_IdiomasRowChangeEvent(CType(e.Row,Perfil_Suplementos_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfil_Suplementos_IdiomasRowChanging(Me, New Perfil_Suplementos_IdiomasRowChangeEvent(CType(e.Row,Perfil_Suplementos_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfil_Suplementos_IdiomasRowDeleted(Me, New Perfil_Suplementos_IdiomasRowChangeEvent(CType(e.Row,Perfil_Suplementos_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_Suplementos_IdiomasRowDeleting(Me, New Perfil_Suplementos_IdiomasRowChangeEvent(CType(e.Row,Perfil_Suplementos_IdiomasRow), e.Action))
        End Sub

        Public Sub RemovePerfil_Suplementos_IdiomasRow(ByVal row As Perfil_Suplementos_IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_Suplementos_IdiomasRow
        Inherits Global.System.Data.DataRow

        Private tablePerfil_Suplementos_Idiomas As Perfil_Suplementos_IdiomasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_Suplementos_Idiomas = CType(Me.Table,Perfil_Suplementos_IdiomasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Idiomas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfil_Suplementos_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Idiomas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Idiomas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Perfil_Suplementos_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Idiomas.LineaColumn) = value
            End Set
        End Property

        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Idiomas.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'Perfil_Suplementos_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Idiomas.Codigo_IdiomaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Suplementos_Idiomas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Perfil_Suplementos_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Suplementos_Idiomas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Idiomas.Codigo_IdiomaColumn)
        End Function

        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tablePerfil_Suplementos_Idiomas.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Suplementos_Idiomas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePerfil_Suplementos_Idiomas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Perfil_Suplementos_IdiomasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfil_Suplementos_IdiomasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_Suplementos_IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_Suplementos_IdiomasRow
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
