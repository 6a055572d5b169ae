Option Strict Off
Option Explicit On

' Typed DataSet DsArticulosIdiomas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsArticulosIdiomas
    Inherits Global.System.Data.DataSet

    Private tableArticulos_Idiomas_Cabecera As Articulos_Idiomas_CabeceraDataTable

    Private tableArticulos_Idiomas_Lineas As Articulos_Idiomas_LineasDataTable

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
    Public ReadOnly Property Articulos_Idiomas_Cabecera() As Articulos_Idiomas_CabeceraDataTable
        Get
            Return Me.tableArticulos_Idiomas_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articulos_Idiomas_Lineas() As Articulos_Idiomas_LineasDataTable
        Get
            Return Me.tableArticulos_Idiomas_Lineas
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
        Dim cln As DsArticulosIdiomas = CType(MyBase.Clone,DsArticulosIdiomas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticulos_Idiomas_Cabecera = CType(MyBase.Tables("Articulos_Idiomas_Cabecera"),Articulos_Idiomas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Idiomas_Cabecera) Is Nothing) Then
                Me.tableArticulos_Idiomas_Cabecera.InitVars
            End If
        End If
        Me.tableArticulos_Idiomas_Lineas = CType(MyBase.Tables("Articulos_Idiomas_Lineas"),Articulos_Idiomas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Idiomas_Lineas) Is Nothing) Then
                Me.tableArticulos_Idiomas_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsArticulosIdiomas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArticulosIdiomas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulos_Idiomas_Cabecera = New Articulos_Idiomas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Idiomas_Cabecera)
        Me.tableArticulos_Idiomas_Lineas = New Articulos_Idiomas_LineasDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Idiomas_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Articulos_Idiomas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Articulos_Idiomas_CabeceraRowChangeEvent)

    Public Delegate Sub Articulos_Idiomas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Articulos_Idiomas_LineasRowChangeEvent)

    Partial Public Class Articulos_Idiomas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_Idiomas_CabeceraRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3_Vending As Global.System.Data.DataColumn

        Private columnRuta_Grafico_Vending As Global.System.Data.DataColumn

        Private columnColor_Fondo_Vending As Global.System.Data.DataColumn

        Private columnColor_Letra1_Vending As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada As Global.System.Data.DataColumn

        Private columnRuta_Grafico_Vending_Grande As Global.System.Data.DataColumn

        Private columnColor_Precio_Vending As Global.System.Data.DataColumn

        Private columnColor_Borde_Vending As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos_Idiomas_Cabecera"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3_Vending
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Letra1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra1_Vending
            End Get
        End Property

        Public ReadOnly Property Descripcion_AmpliadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Vending_GrandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Vending_Grande
            End Get
        End Property

        Public ReadOnly Property Color_Precio_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Precio_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Borde_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Vending
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Articulos_Idiomas_CabeceraRow
            Get
                Return CType(Me.Rows(index),Articulos_Idiomas_CabeceraRow)
            End Get
        End Property

        Public Event Articulos_Idiomas_CabeceraRowChanging As Articulos_Idiomas_CabeceraRowChangeEventHandler

        Public Event Articulos_Idiomas_CabeceraRowChanged As Articulos_Idiomas_CabeceraRowChangeEventHandler

        Public Event Articulos_Idiomas_CabeceraRowDeleting As Articulos_Idiomas_CabeceraRowChangeEventHandler

        Public Event Articulos_Idiomas_CabeceraRowDeleted As Articulos_Idiomas_CabeceraRowChangeEventHandler

        Public Overloads Sub AddArticulos_Idiomas_CabeceraRow(ByVal row As Articulos_Idiomas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArticulos_Idiomas_CabeceraRow(ByVal Articulo As Decimal, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Descripcion_Ampliada As String, ByVal Ruta_Grafico_Vending_Grande As String, ByVal Color_Precio_Vending As Integer, ByVal Color_Borde_Vending As Integer) As Articulos_Idiomas_CabeceraRow
            Dim rowArticulos_Idiomas_CabeceraRow As Articulos_Idiomas_CabeceraRow = CType(Me.NewRow,Articulos_Idiomas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Descripcion_Ampliada, Ruta_Grafico_Vending_Grande, Color_Precio_Vending, Color_Borde_Vending}
            rowArticulos_Idiomas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulos_Idiomas_CabeceraRow)
            Return rowArticulos_Idiomas_CabeceraRow
        End Function

        Public Function FindByArticulo(ByVal Articulo As Decimal) As Articulos_Idiomas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Articulo}),Articulos_Idiomas_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Articulos_Idiomas_CabeceraDataTable = CType(MyBase.Clone,Articulos_Idiomas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Articulos_Idiomas_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDesc_Grafico_Lin1_Vending = MyBase.Columns("Desc_Grafico_Lin1_Vending")
            Me.columnDesc_Grafico_Lin2_Vending = MyBase.Columns("Desc_Grafico_Lin2_Vending")
            Me.columnDesc_Grafico_Lin3_Vending = MyBase.Columns("Desc_Grafico_Lin3_Vending")
            Me.columnRuta_Grafico_Vending = MyBase.Columns("Ruta_Grafico_Vending")
            Me.columnColor_Fondo_Vending = MyBase.Columns("Color_Fondo_Vending")
            Me.columnColor_Letra1_Vending = MyBase.Columns("Color_Letra1_Vending")
            Me.columnDescripcion_Ampliada = MyBase.Columns("Descripcion_Ampliada")
            Me.columnRuta_Grafico_Vending_Grande = MyBase.Columns("Ruta_Grafico_Vending_Grande")
            Me.columnColor_Precio_Vending = MyBase.Columns("Color_Precio_Vending")
            Me.columnColor_Borde_Vending = MyBase.Columns("Color_Borde_Vending")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDesc_Grafico_Lin1_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin1_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1_Vending)
            Me.columnDesc_Grafico_Lin2_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin2_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2_Vending)
            Me.columnDesc_Grafico_Lin3_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin3_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3_Vending)
            Me.columnRuta_Grafico_Vending = New Global.System.Data.DataColumn("Ruta_Grafico_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Vending)
            Me.columnColor_Fondo_Vending = New Global.System.Data.DataColumn("Color_Fondo_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Vending)
            Me.columnColor_Letra1_Vending = New Global.System.Data.DataColumn("Color_Letra1_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra1_Vending)
            Me.columnDescripcion_Ampliada = New Global.System.Data.DataColumn("Descripcion_Ampliada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada)
            Me.columnRuta_Grafico_Vending_Grande = New Global.System.Data.DataColumn("Ruta_Grafico_Vending_Grande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Vending_Grande)
            Me.columnColor_Precio_Vending = New Global.System.Data.DataColumn("Color_Precio_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Precio_Vending)
            Me.columnColor_Borde_Vending = New Global.System.Data.DataColumn("Color_Borde_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Vending)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo}, true))
            Me.columnArticulo.AllowDBNull = false
        End Sub

        Public Function NewArticulos_Idiomas_CabeceraRow() As Articulos_Idiomas_CabeceraRow
            Return CType(Me.NewRow,Articulos_Idiomas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articulos_Idiomas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articulos_Idiomas_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articulos_Idiomas_CabeceraRowChanged(Me, New Articulos_Idiomas_CabeceraRowChangeEvent(CType(e.Row,Articulos_Idiomas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articulos_Idiomas_CabeceraRowChanging(Me, New Articulos_Idiomas_CabeceraRowChangeEvent(CType(e.Row,Articulos_Idiomas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articulos_Idiomas_CabeceraRowDeleted(Me, New Articulos_Idiomas_CabeceraRowChangeEvent(CType(e.Row,Articulos_Idiomas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articulos_Idiomas_CabeceraRowDeleting(Me, New Articulos_Idiomas_CabeceraRowChangeEvent(CType(e.Row,Articulos_Idiomas_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveArticulos_Idiomas_CabeceraRow(ByVal row As Articulos_Idiomas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Articulos_Idiomas_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableArticulos_Idiomas_Cabecera As Articulos_Idiomas_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos_Idiomas_Cabecera = CType(Me.Table,Articulos_Idiomas_CabeceraDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.ArticuloColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin1_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin1_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin2_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin2_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin3_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin3_VendingColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Ruta_Grafico_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Ruta_Grafico_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Color_Fondo_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Color_Fondo_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Letra1_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Color_Letra1_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra1_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Color_Letra1_VendingColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ampliada() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Descripcion_AmpliadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Descripcion_AmpliadaColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Vending_Grande() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Ruta_Grafico_Vending_GrandeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Vending_Grande' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Ruta_Grafico_Vending_GrandeColumn) = value
            End Set
        End Property

        Public Property Color_Precio_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Color_Precio_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Precio_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Color_Precio_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Borde_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Cabecera.Color_Borde_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Vending' in table 'Articulos_Idiomas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Cabecera.Color_Borde_VendingColumn) = value
            End Set
        End Property

        Public Function IsDesc_Grafico_Lin1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin1_VendingColumn)
        End Function

        Public Function IsDesc_Grafico_Lin2_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin2_VendingColumn)
        End Function

        Public Function IsDesc_Grafico_Lin3_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Desc_Grafico_Lin3_VendingColumn)
        End Function

        Public Function IsRuta_Grafico_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Ruta_Grafico_VendingColumn)
        End Function

        Public Function IsColor_Fondo_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Color_Fondo_VendingColumn)
        End Function

        Public Function IsColor_Letra1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Color_Letra1_VendingColumn)
        End Function

        Public Function IsColor_Precio_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Color_Precio_VendingColumn)
        End Function

        Public Function IsColor_Borde_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Cabecera.Color_Borde_VendingColumn)
        End Function
    End Class

    Public Class Articulos_Idiomas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Articulos_Idiomas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Articulos_Idiomas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Articulos_Idiomas_CabeceraRow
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

    Partial Public Class Articulos_Idiomas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_Idiomas_LineasRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo_Idioma As Global.System.Data.DataColumn

        Private columnDescripcion_General As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3_Vending As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada As Global.System.Data.DataColumn

        Private columnDescripcion_AmpliadaDos As Global.System.Data.DataColumn

        Private columnDescripcion_Adicional As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos_Idiomas_Lineas"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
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

        Public ReadOnly Property Descripcion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_General
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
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

        Public ReadOnly Property Desc_Grafico_Lin1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3_Vending
            End Get
        End Property

        Public ReadOnly Property Descripcion_AmpliadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada
            End Get
        End Property

        Public ReadOnly Property Descripcion_AmpliadaDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_AmpliadaDos
            End Get
        End Property

        Public ReadOnly Property Descripcion_AdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Adicional
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Articulos_Idiomas_LineasRow
            Get
                Return CType(Me.Rows(index),Articulos_Idiomas_LineasRow)
            End Get
        End Property

        Public Event Articulos_Idiomas_LineasRowChanging As Articulos_Idiomas_LineasRowChangeEventHandler

        Public Event Articulos_Idiomas_LineasRowChanged As Articulos_Idiomas_LineasRowChangeEventHandler

        Public Event Articulos_Idiomas_LineasRowDeleting As Articulos_Idiomas_LineasRowChangeEventHandler

        Public Event Articulos_Idiomas_LineasRowDeleted As Articulos_Idiomas_LineasRowChangeEventHandler

        Public Overloads Sub AddArticulos_Idiomas_LineasRow(ByVal row As Articulos_Idiomas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArticulos_Idiomas_LineasRow(ByVal Articulo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion_General As String, ByVal Descripcion_Proporcion_1 As String, ByVal Descripcion_Proporcion_2 As String, ByVal Descripcion_Proporcion_3 As String, ByVal Descripcion_Proporcion_4 As String, ByVal Descripcion_Proporcion_5 As String, ByVal Descripcion_Proporcion_6 As String, ByVal Descripcion_Proporcion_7 As String, ByVal Descripcion_Proporcion_8 As String, ByVal Descripcion_Proporcion_9 As String, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Descripcion_Ampliada As String, ByVal Descripcion_AmpliadaDos As String, ByVal Descripcion_Adicional As String) As Articulos_Idiomas_LineasRow
            Dim rowArticulos_Idiomas_LineasRow As Articulos_Idiomas_LineasRow = CType(Me.NewRow,Articulos_Idiomas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Linea, Codigo_Idioma, Descripcion_General, Descripcion_Proporcion_1, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Descripcion_Ampliada, Descripcion_AmpliadaDos, Descripcion_Adicional}
            rowArticulos_Idiomas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulos_Idiomas_LineasRow)
            Return rowArticulos_Idiomas_LineasRow
        End Function

        Public Function FindByArticuloLinea(ByVal Articulo As Decimal, ByVal Linea As Decimal) As Articulos_Idiomas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Articulo, Linea}),Articulos_Idiomas_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Articulos_Idiomas_LineasDataTable = CType(MyBase.Clone,Articulos_Idiomas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Articulos_Idiomas_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion_General = MyBase.Columns("Descripcion_General")
            Me.columnDescripcion_Proporcion_1 = MyBase.Columns("Descripcion_Proporcion_1")
            Me.columnDescripcion_Proporcion_2 = MyBase.Columns("Descripcion_Proporcion_2")
            Me.columnDescripcion_Proporcion_3 = MyBase.Columns("Descripcion_Proporcion_3")
            Me.columnDescripcion_Proporcion_4 = MyBase.Columns("Descripcion_Proporcion_4")
            Me.columnDescripcion_Proporcion_5 = MyBase.Columns("Descripcion_Proporcion_5")
            Me.columnDescripcion_Proporcion_6 = MyBase.Columns("Descripcion_Proporcion_6")
            Me.columnDescripcion_Proporcion_7 = MyBase.Columns("Descripcion_Proporcion_7")
            Me.columnDescripcion_Proporcion_8 = MyBase.Columns("Descripcion_Proporcion_8")
            Me.columnDescripcion_Proporcion_9 = MyBase.Columns("Descripcion_Proporcion_9")
            Me.columnDesc_Grafico_Lin1_Vending = MyBase.Columns("Desc_Grafico_Lin1_Vending")
            Me.columnDesc_Grafico_Lin2_Vending = MyBase.Columns("Desc_Grafico_Lin2_Vending")
            Me.columnDesc_Grafico_Lin3_Vending = MyBase.Columns("Desc_Grafico_Lin3_Vending")
            Me.columnDescripcion_Ampliada = MyBase.Columns("Descripcion_Ampliada")
            Me.columnDescripcion_AmpliadaDos = MyBase.Columns("Descripcion_AmpliadaDos")
            Me.columnDescripcion_Adicional = MyBase.Columns("Descripcion_Adicional")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion_General = New Global.System.Data.DataColumn("Descripcion_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_General)
            Me.columnDescripcion_Proporcion_1 = New Global.System.Data.DataColumn("Descripcion_Proporcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_1)
            Me.columnDescripcion_Proporcion_2 = New Global.System.Data.DataColumn("Descripcion_Proporcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_2)
            Me.columnDescripcion_Proporcion_3 = New Global.System.Data.DataColumn("Descripcion_Proporcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_3)
            Me.columnDescripcion_Proporcion_4 = New Global.System.Data.DataColumn("Descripcion_Proporcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_4)
            Me.columnDescripcion_Proporcion_5 = New Global.System.Data.DataColumn("Descripcion_Proporcion_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_5)
            Me.columnDescripcion_Proporcion_6 = New Global.System.Data.DataColumn("Descripcion_Proporcion_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_6)
            Me.columnDescripcion_Proporcion_7 = New Global.System.Data.DataColumn("Descripcion_Proporcion_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_7)
            Me.columnDescripcion_Proporcion_8 = New Global.System.Data.DataColumn("Descripcion_Proporcion_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_8)
            Me.columnDescripcion_Proporcion_9 = New Global.System.Data.DataColumn("Descripcion_Proporcion_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_9)
            Me.columnDesc_Grafico_Lin1_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin1_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1_Vending)
            Me.columnDesc_Grafico_Lin2_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin2_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2_Vending)
            Me.columnDesc_Grafico_Lin3_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin3_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3_Vending)
            Me.columnDescripcion_Ampliada = New Global.System.Data.DataColumn("Descripcion_Ampliada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada)
            Me.columnDescripcion_AmpliadaDos = New Global.System.Data.DataColumn("Descripcion_AmpliadaDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_AmpliadaDos)
            Me.columnDescripcion_Adicional = New Global.System.Data.DataColumn("Descripcion_Adicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Adicional)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnLinea}, true))
            Me.columnArticulo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewArticulos_Idiomas_LineasRow() As Articulos_Idiomas_LineasRow
            Return CType(Me.NewRow,Articulos_Idiomas_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articulos_Idiomas_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articulos_Idiomas_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articulos_Idiomas_LineasRowChanged(Me, New Articulos_Idiomas_LineasRowChangeEvent(CType(e.Row,Articulos_Idiomas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articulos_Idiomas_LineasRowChanging(Me, New Articulos_Idiomas_LineasRowChangeEvent(CType(e.Row,Articulos_Idiomas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articulos_Idiomas_LineasRowDeleted(Me, New Articulos_Idiomas_LineasRowChangeEvent(CType(e.Row,Articulos_Idiomas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articulos_Idiomas_LineasRowDeleting(Me, New Articulos_Idiomas_LineasRowChangeEvent(CType(e.Row,Articulos_Idiomas_LineasRow), e.Action))
        End Sub

        Public Sub RemoveArticulos_Idiomas_LineasRow(ByVal row As Articulos_Idiomas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Articulos_Idiomas_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableArticulos_Idiomas_Lineas As Articulos_Idiomas_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos_Idiomas_Lineas = CType(Me.Table,Articulos_Idiomas_LineasDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin1_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1_Vending' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin1_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin2_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2_Vending' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin2_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin3_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3_Vending' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin3_VendingColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ampliada() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_AmpliadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_AmpliadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Adicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_AdicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Adicional' in table 'Articulos_Idiomas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Idiomas_Lineas.Descripcion_AdicionalColumn) = value
            End Set
        End Property

        Public Function IsDesc_Grafico_Lin1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin1_VendingColumn)
        End Function

        Public Function IsDesc_Grafico_Lin2_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin2_VendingColumn)
        End Function

        Public Function IsDesc_Grafico_Lin3_VendingNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Idiomas_Lineas.Desc_Grafico_Lin3_VendingColumn)
        End Function
    End Class

    Public Class Articulos_Idiomas_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Articulos_Idiomas_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Articulos_Idiomas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Articulos_Idiomas_LineasRow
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
