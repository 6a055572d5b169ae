Option Strict Off
Option Explicit On

' Typed DataSet DsSegundaPantalla: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSegundaPantalla
    Inherits Global.System.Data.DataSet

    Private tableSegundaPantallaCabecera As SegundaPantallaCabeceraDataTable

    Private tableSegundaPantallaPresentacion As SegundaPantallaPresentacionDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' How a presentation slide plays: SegundaPantallaPresentacion.TipoElemento holds 0 (Imagen) or 1
    ''' (Video), as the second screen settings grid stores them; Secuencial is never stored and the
    ''' presentation player shows it as an image.
    ''' </summary>
    Public Enum SegundaPantallaPresentacionModoReproduccionEnum
        Imagen = 0
        Video = 1
        Secuencial = 2
    End Enum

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
    Public ReadOnly Property SegundaPantallaCabecera() As SegundaPantallaCabeceraDataTable
        Get
            Return Me.tableSegundaPantallaCabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SegundaPantallaPresentacion() As SegundaPantallaPresentacionDataTable
        Get
            Return Me.tableSegundaPantallaPresentacion
        End Get
    End Property

    ''' <summary>
    ''' Images a slide shows in the screen's other positions, by the slide's line (Id). No database
    ''' table holds them, so it stays empty and the player shows only the slide itself.
    ''' </summary>
    Public ReadOnly SegundaPantallaPresentacionImagenesPosicion As New SegundaPantallaPresentacionImagenesPosicionDataTable

    Public Class SegundaPantallaPresentacionImagenesPosicionDataTable
        Inherits Global.System.Data.DataTable
        Public ReadOnly IdColumn As Global.System.Data.DataColumn = Columns.Add("Id", GetType(Decimal))
    End Class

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
        Dim cln As DsSegundaPantalla = CType(MyBase.Clone,DsSegundaPantalla)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSegundaPantallaCabecera = CType(MyBase.Tables("SegundaPantallaCabecera"),SegundaPantallaCabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSegundaPantallaCabecera) Is Nothing) Then
                Me.tableSegundaPantallaCabecera.InitVars
            End If
        End If
        Me.tableSegundaPantallaPresentacion = CType(MyBase.Tables("SegundaPantallaPresentacion"),SegundaPantallaPresentacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSegundaPantallaPresentacion) Is Nothing) Then
                Me.tableSegundaPantallaPresentacion.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSegundaPantalla"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSegundaPantalla.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSegundaPantallaCabecera = New SegundaPantallaCabeceraDataTable()
        MyBase.Tables.Add(Me.tableSegundaPantallaCabecera)
        Me.tableSegundaPantallaPresentacion = New SegundaPantallaPresentacionDataTable()
        MyBase.Tables.Add(Me.tableSegundaPantallaPresentacion)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SegundaPantallaCabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As SegundaPantallaCabeceraRowChangeEvent)

    Public Delegate Sub SegundaPantallaPresentacionRowChangeEventHandler(ByVal sender As Object, ByVal e As SegundaPantallaPresentacionRowChangeEvent)

    Partial Public Class SegundaPantallaCabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of SegundaPantallaCabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPresentacionColorFondo As Global.System.Data.DataColumn

        Private columnVisorColorFondo As Global.System.Data.DataColumn

        Private columnVisorColorLetra As Global.System.Data.DataColumn

        Private columnMarquesinaActiva As Global.System.Data.DataColumn

        Private columnMarquesinaTamanyo As Global.System.Data.DataColumn

        Private columnMarquesinaColorFondo As Global.System.Data.DataColumn

        Private columnMarquesinaColorLetra As Global.System.Data.DataColumn

        Private columnMarquesinaVelocidad As Global.System.Data.DataColumn

        Private columnMostrarComandaCompleta As Global.System.Data.DataColumn

        Private columnDtoEnComanda As Global.System.Data.DataColumn

        Private columnSuplementoEnComanda As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SegundaPantallaCabecera"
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

        Public ReadOnly Property PresentacionColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentacionColorFondo
            End Get
        End Property

        Public ReadOnly Property VisorColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisorColorFondo
            End Get
        End Property

        Public ReadOnly Property VisorColorLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisorColorLetra
            End Get
        End Property

        Public ReadOnly Property MarquesinaActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarquesinaActiva
            End Get
        End Property

        Public ReadOnly Property MarquesinaTamanyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarquesinaTamanyo
            End Get
        End Property

        Public ReadOnly Property MarquesinaColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarquesinaColorFondo
            End Get
        End Property

        Public ReadOnly Property MarquesinaColorLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarquesinaColorLetra
            End Get
        End Property

        Public ReadOnly Property MarquesinaVelocidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarquesinaVelocidad
            End Get
        End Property

        Public ReadOnly Property MostrarComandaCompletaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarComandaCompleta
            End Get
        End Property

        Public ReadOnly Property DtoEnComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtoEnComanda
            End Get
        End Property

        Public ReadOnly Property SuplementoEnComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplementoEnComanda
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SegundaPantallaCabeceraRow
            Get
                Return CType(Me.Rows(index),SegundaPantallaCabeceraRow)
            End Get
        End Property

        Public Event SegundaPantallaCabeceraRowChanging As SegundaPantallaCabeceraRowChangeEventHandler

        Public Event SegundaPantallaCabeceraRowChanged As SegundaPantallaCabeceraRowChangeEventHandler

        Public Event SegundaPantallaCabeceraRowDeleting As SegundaPantallaCabeceraRowChangeEventHandler

        Public Event SegundaPantallaCabeceraRowDeleted As SegundaPantallaCabeceraRowChangeEventHandler

        Public Overloads Sub AddSegundaPantallaCabeceraRow(ByVal row As SegundaPantallaCabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSegundaPantallaCabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal PresentacionColorFondo As Integer, ByVal VisorColorFondo As Integer, ByVal VisorColorLetra As Integer, ByVal MarquesinaActiva As Boolean, ByVal MarquesinaTamanyo As Byte, ByVal MarquesinaColorFondo As Integer, ByVal MarquesinaColorLetra As Integer, ByVal MarquesinaVelocidad As Decimal, ByVal MostrarComandaCompleta As Boolean, ByVal DtoEnComanda As Boolean, ByVal SuplementoEnComanda As Boolean) As SegundaPantallaCabeceraRow
            Dim rowSegundaPantallaCabeceraRow As SegundaPantallaCabeceraRow = CType(Me.NewRow,SegundaPantallaCabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, PresentacionColorFondo, VisorColorFondo, VisorColorLetra, MarquesinaActiva, MarquesinaTamanyo, MarquesinaColorFondo, MarquesinaColorLetra, MarquesinaVelocidad, MostrarComandaCompleta, DtoEnComanda, SuplementoEnComanda}
            rowSegundaPantallaCabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSegundaPantallaCabeceraRow)
            Return rowSegundaPantallaCabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As SegundaPantallaCabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),SegundaPantallaCabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SegundaPantallaCabeceraDataTable = CType(MyBase.Clone,SegundaPantallaCabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SegundaPantallaCabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPresentacionColorFondo = MyBase.Columns("PresentacionColorFondo")
            Me.columnVisorColorFondo = MyBase.Columns("VisorColorFondo")
            Me.columnVisorColorLetra = MyBase.Columns("VisorColorLetra")
            Me.columnMarquesinaActiva = MyBase.Columns("MarquesinaActiva")
            Me.columnMarquesinaTamanyo = MyBase.Columns("MarquesinaTamanyo")
            Me.columnMarquesinaColorFondo = MyBase.Columns("MarquesinaColorFondo")
            Me.columnMarquesinaColorLetra = MyBase.Columns("MarquesinaColorLetra")
            Me.columnMarquesinaVelocidad = MyBase.Columns("MarquesinaVelocidad")
            Me.columnMostrarComandaCompleta = MyBase.Columns("MostrarComandaCompleta")
            Me.columnDtoEnComanda = MyBase.Columns("DtoEnComanda")
            Me.columnSuplementoEnComanda = MyBase.Columns("SuplementoEnComanda")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPresentacionColorFondo = New Global.System.Data.DataColumn("PresentacionColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentacionColorFondo)
            Me.columnVisorColorFondo = New Global.System.Data.DataColumn("VisorColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisorColorFondo)
            Me.columnVisorColorLetra = New Global.System.Data.DataColumn("VisorColorLetra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisorColorLetra)
            Me.columnMarquesinaActiva = New Global.System.Data.DataColumn("MarquesinaActiva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarquesinaActiva)
            Me.columnMarquesinaTamanyo = New Global.System.Data.DataColumn("MarquesinaTamanyo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarquesinaTamanyo)
            Me.columnMarquesinaColorFondo = New Global.System.Data.DataColumn("MarquesinaColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarquesinaColorFondo)
            Me.columnMarquesinaColorLetra = New Global.System.Data.DataColumn("MarquesinaColorLetra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarquesinaColorLetra)
            Me.columnMarquesinaVelocidad = New Global.System.Data.DataColumn("MarquesinaVelocidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarquesinaVelocidad)
            Me.columnMostrarComandaCompleta = New Global.System.Data.DataColumn("MostrarComandaCompleta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarComandaCompleta)
            Me.columnDtoEnComanda = New Global.System.Data.DataColumn("DtoEnComanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtoEnComanda)
            Me.columnSuplementoEnComanda = New Global.System.Data.DataColumn("SuplementoEnComanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplementoEnComanda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewSegundaPantallaCabeceraRow() As SegundaPantallaCabeceraRow
            Return CType(Me.NewRow,SegundaPantallaCabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SegundaPantallaCabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SegundaPantallaCabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SegundaPantallaCabeceraRowChanged(Me, New SegundaPantallaCabeceraRowChangeEvent(CType(e.Row,SegundaPantallaCabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SegundaPantallaCabeceraRowChanging(Me, New SegundaPantallaCabeceraRowChangeEvent(CType(e.Row,SegundaPantallaCabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SegundaPantallaCabeceraRowDeleted(Me, New SegundaPantallaCabeceraRowChangeEvent(CType(e.Row,SegundaPantallaCabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SegundaPantallaCabeceraRowDeleting(Me, New SegundaPantallaCabeceraRowChangeEvent(CType(e.Row,SegundaPantallaCabeceraRow), e.Action))
        End Sub

        Public Sub RemoveSegundaPantallaCabeceraRow(ByVal row As SegundaPantallaCabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SegundaPantallaCabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableSegundaPantallaCabecera As SegundaPantallaCabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSegundaPantallaCabecera = CType(Me.Table,SegundaPantallaCabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaCabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SegundaPantallaCabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaCabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaCabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SegundaPantallaCabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaCabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property PresentacionColorFondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaCabecera.PresentacionColorFondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PresentacionColorFondo' in table 'SegundaPantallaCabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaCabecera.PresentacionColorFondoColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSegundaPantallaCabecera.DescripcionColumn)
        End Function
    End Class

    Public Class SegundaPantallaCabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SegundaPantallaCabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SegundaPantallaCabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SegundaPantallaCabeceraRow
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

    Partial Public Class SegundaPantallaPresentacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SegundaPantallaPresentacionRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnOrden As Global.System.Data.DataColumn

        Private columnTipoElemento As Global.System.Data.DataColumn

        Private columnRuta As Global.System.Data.DataColumn

        Private columnTiempoMostrado As Global.System.Data.DataColumn

        Private columnOrientacion As Global.System.Data.DataColumn

        Private columnTipoZoom As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SegundaPantallaPresentacion"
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

        Public ReadOnly Property OrdenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrden
            End Get
        End Property

        Public ReadOnly Property TipoElementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoElemento
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property TiempoMostradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoMostrado
            End Get
        End Property

        Public ReadOnly Property OrientacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrientacion
            End Get
        End Property

        Public ReadOnly Property TipoZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoZoom
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SegundaPantallaPresentacionRow
            Get
                Return CType(Me.Rows(index),SegundaPantallaPresentacionRow)
            End Get
        End Property

        Public Event SegundaPantallaPresentacionRowChanging As SegundaPantallaPresentacionRowChangeEventHandler

        Public Event SegundaPantallaPresentacionRowChanged As SegundaPantallaPresentacionRowChangeEventHandler

        Public Event SegundaPantallaPresentacionRowDeleting As SegundaPantallaPresentacionRowChangeEventHandler

        Public Event SegundaPantallaPresentacionRowDeleted As SegundaPantallaPresentacionRowChangeEventHandler

        Public Overloads Sub AddSegundaPantallaPresentacionRow(ByVal row As SegundaPantallaPresentacionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSegundaPantallaPresentacionRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Orden As Decimal, ByVal TipoElemento As Byte, ByVal Ruta As String, ByVal TiempoMostrado As Decimal, ByVal Orientacion As Byte, ByVal TipoZoom As Byte) As SegundaPantallaPresentacionRow
            Dim rowSegundaPantallaPresentacionRow As SegundaPantallaPresentacionRow = CType(Me.NewRow,SegundaPantallaPresentacionRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Orden, TipoElemento, Ruta, TiempoMostrado, Orientacion, TipoZoom}
            rowSegundaPantallaPresentacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSegundaPantallaPresentacionRow)
            Return rowSegundaPantallaPresentacionRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SegundaPantallaPresentacionDataTable = CType(MyBase.Clone,SegundaPantallaPresentacionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SegundaPantallaPresentacionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnOrden = MyBase.Columns("Orden")
            Me.columnTipoElemento = MyBase.Columns("TipoElemento")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnTiempoMostrado = MyBase.Columns("TiempoMostrado")
            Me.columnOrientacion = MyBase.Columns("Orientacion")
            Me.columnTipoZoom = MyBase.Columns("TipoZoom")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnOrden = New Global.System.Data.DataColumn("Orden", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrden)
            Me.columnTipoElemento = New Global.System.Data.DataColumn("TipoElemento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoElemento)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnTiempoMostrado = New Global.System.Data.DataColumn("TiempoMostrado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempoMostrado)
            Me.columnOrientacion = New Global.System.Data.DataColumn("Orientacion", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrientacion)
            Me.columnTipoZoom = New Global.System.Data.DataColumn("TipoZoom", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoZoom)
        End Sub

        Public Function NewSegundaPantallaPresentacionRow() As SegundaPantallaPresentacionRow
            Return CType(Me.NewRow,SegundaPantallaPresentacionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SegundaPantallaPresentacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SegundaPantallaPresentacionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SegundaPantallaPresentacionRowChanged(Me, New SegundaPantallaPresentacionRowChangeEvent(CType(e.Row,SegundaPantallaPresentacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SegundaPantallaPresentacionRowChanging(Me, New SegundaPantallaPresentacionRowChangeEvent(CType(e.Row,SegundaPantallaPresentacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SegundaPantallaPresentacionRowDeleted(Me, New SegundaPantallaPresentacionRowChangeEvent(CType(e.Row,SegundaPantallaPresentacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SegundaPantallaPresentacionRowDeleting(Me, New SegundaPantallaPresentacionRowChangeEvent(CType(e.Row,SegundaPantallaPresentacionRow), e.Action))
        End Sub

        Public Sub RemoveSegundaPantallaPresentacionRow(ByVal row As SegundaPantallaPresentacionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SegundaPantallaPresentacionRow
        Inherits Global.System.Data.DataRow

        Private tableSegundaPantallaPresentacion As SegundaPantallaPresentacionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSegundaPantallaPresentacion = CType(Me.Table,SegundaPantallaPresentacionDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.LineaColumn) = value
            End Set
        End Property

        Public Property Orden() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.OrdenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orden' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.OrdenColumn) = value
            End Set
        End Property

        Public Property TipoElemento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.TipoElementoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoElemento' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.TipoElementoColumn) = value
            End Set
        End Property

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.RutaColumn) = value
            End Set
        End Property

        Public Property Orientacion() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.OrientacionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orientacion' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.OrientacionColumn) = value
            End Set
        End Property

        Public Property TiempoMostrado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSegundaPantallaPresentacion.TiempoMostradoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TiempoMostrado' in table 'SegundaPantallaPresentacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSegundaPantallaPresentacion.TiempoMostradoColumn) = value
            End Set
        End Property

        Public Function IsOrdenNull() As Boolean
            Return Me.IsNull(Me.tableSegundaPantallaPresentacion.OrdenColumn)
        End Function

        Public Function IsTipoElementoNull() As Boolean
            Return Me.IsNull(Me.tableSegundaPantallaPresentacion.TipoElementoColumn)
        End Function

        Public Function IsTiempoMostradoNull() As Boolean
            Return Me.IsNull(Me.tableSegundaPantallaPresentacion.TiempoMostradoColumn)
        End Function
    End Class

    Public Class SegundaPantallaPresentacionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SegundaPantallaPresentacionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SegundaPantallaPresentacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SegundaPantallaPresentacionRow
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

Namespace DsSegundaPantallaTableAdapters

    ''' <summary>
    ''' The marquee texts' table adapter, as a screen drops it on its form (App.MainMenu ZalleroTestForm sets
    ''' only ClearBeforeFill).
    ''' </summary>
    Partial Public Class SegundaPantallaMarquesinaTextosTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True
    End Class
End Namespace
