Option Strict Off
Option Explicit On

' Typed DataSet DsArticulosCartaElectronica: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsArticulosCartaElectronica
    Inherits Global.System.Data.DataSet

    Private tableArticulos_CartaElectronica_Cabecera As Articulos_CartaElectronica_CabeceraDataTable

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
    Public ReadOnly Property Articulos_CartaElectronica_Cabecera() As Articulos_CartaElectronica_CabeceraDataTable
        Get
            Return Me.tableArticulos_CartaElectronica_Cabecera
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
        Dim cln As DsArticulosCartaElectronica = CType(MyBase.Clone,DsArticulosCartaElectronica)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticulos_CartaElectronica_Cabecera = CType(MyBase.Tables("Articulos_CartaElectronica_Cabecera"),Articulos_CartaElectronica_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_CartaElectronica_Cabecera) Is Nothing) Then
                Me.tableArticulos_CartaElectronica_Cabecera.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsArticulosCartaElectronica"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArticulosCartaElectronica.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulos_CartaElectronica_Cabecera = New Articulos_CartaElectronica_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableArticulos_CartaElectronica_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Articulos_CartaElectronica_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Articulos_CartaElectronica_CabeceraRowChangeEvent)

    Partial Public Class Articulos_CartaElectronica_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_CartaElectronica_CabeceraRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnDescripcion_idioma1 As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada_Idioma1 As Global.System.Data.DataColumn

        Private columnExplicacion_Detallada_Idioma1 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma2 As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada_Idioma2 As Global.System.Data.DataColumn

        Private columnDescripcion_Detallada_Idioma2 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma3 As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada_Idioma3 As Global.System.Data.DataColumn

        Private columnDescripcion_Detallada_Idioma3 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma4 As Global.System.Data.DataColumn

        Private columnDescripcion_Ampliada_Idioma4 As Global.System.Data.DataColumn

        Private columnDescripcion_Detallada_Idioma4 As Global.System.Data.DataColumn

        Private columnArticulo_Con_Alergias As Global.System.Data.DataColumn

        Private columnDescAmpliada_Alergias_Idioma1 As Global.System.Data.DataColumn

        Private columnDescAmpliada_Alergias_Idioma2 As Global.System.Data.DataColumn

        Private columnDescAmpliada_Alergias_Idioma3 As Global.System.Data.DataColumn

        Private columnDescAmpliada_Alergias_Idioma4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos_CartaElectronica_Cabecera"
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

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Descripcion_idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_idioma1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Ampliada_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada_Idioma1
            End Get
        End Property

        Public ReadOnly Property Explicacion_Detallada_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExplicacion_Detallada_Idioma1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Ampliada_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada_Idioma2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Detallada_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Detallada_Idioma2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Ampliada_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada_Idioma3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Detallada_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Detallada_Idioma3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Ampliada_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ampliada_Idioma4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Detallada_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Detallada_Idioma4
            End Get
        End Property

        Public ReadOnly Property Articulo_Con_AlergiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Con_Alergias
            End Get
        End Property

        Public ReadOnly Property DescAmpliada_Alergias_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Alergias_Idioma1
            End Get
        End Property

        Public ReadOnly Property DescAmpliada_Alergias_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Alergias_Idioma2
            End Get
        End Property

        Public ReadOnly Property DescAmpliada_Alergias_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Alergias_Idioma3
            End Get
        End Property

        Public ReadOnly Property DescAmpliada_Alergias_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Alergias_Idioma4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Articulos_CartaElectronica_CabeceraRow
            Get
                Return CType(Me.Rows(index),Articulos_CartaElectronica_CabeceraRow)
            End Get
        End Property

        Public Event Articulos_CartaElectronica_CabeceraRowChanging As Articulos_CartaElectronica_CabeceraRowChangeEventHandler

        Public Event Articulos_CartaElectronica_CabeceraRowChanged As Articulos_CartaElectronica_CabeceraRowChangeEventHandler

        Public Event Articulos_CartaElectronica_CabeceraRowDeleting As Articulos_CartaElectronica_CabeceraRowChangeEventHandler

        Public Event Articulos_CartaElectronica_CabeceraRowDeleted As Articulos_CartaElectronica_CabeceraRowChangeEventHandler

        Public Overloads Sub AddArticulos_CartaElectronica_CabeceraRow(ByVal row As Articulos_CartaElectronica_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArticulos_CartaElectronica_CabeceraRow(ByVal Articulo As Decimal, ByVal Ruta_Grafico As String, ByVal Descripcion_idioma1 As String, ByVal Descripcion_Ampliada_Idioma1 As String, ByVal Explicacion_Detallada_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Ampliada_Idioma2 As String, ByVal Descripcion_Detallada_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Ampliada_Idioma3 As String, ByVal Descripcion_Detallada_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal Descripcion_Ampliada_Idioma4 As String, ByVal Descripcion_Detallada_Idioma4 As String, ByVal Articulo_Con_Alergias As Boolean, ByVal DescAmpliada_Alergias_Idioma1 As String, ByVal DescAmpliada_Alergias_Idioma2 As String, ByVal DescAmpliada_Alergias_Idioma3 As String, ByVal DescAmpliada_Alergias_Idioma4 As String) As Articulos_CartaElectronica_CabeceraRow
            Dim rowArticulos_CartaElectronica_CabeceraRow As Articulos_CartaElectronica_CabeceraRow = CType(Me.NewRow,Articulos_CartaElectronica_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Ruta_Grafico, Descripcion_idioma1, Descripcion_Ampliada_Idioma1, Explicacion_Detallada_Idioma1, Descripcion_Idioma2, Descripcion_Ampliada_Idioma2, Descripcion_Detallada_Idioma2, Descripcion_Idioma3, Descripcion_Ampliada_Idioma3, Descripcion_Detallada_Idioma3, Descripcion_Idioma4, Descripcion_Ampliada_Idioma4, Descripcion_Detallada_Idioma4, Articulo_Con_Alergias, DescAmpliada_Alergias_Idioma1, DescAmpliada_Alergias_Idioma2, DescAmpliada_Alergias_Idioma3, DescAmpliada_Alergias_Idioma4}
            rowArticulos_CartaElectronica_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulos_CartaElectronica_CabeceraRow)
            Return rowArticulos_CartaElectronica_CabeceraRow
        End Function

        Public Function FindByArticulo(ByVal Articulo As Decimal) As Articulos_CartaElectronica_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Articulo}),Articulos_CartaElectronica_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Articulos_CartaElectronica_CabeceraDataTable = CType(MyBase.Clone,Articulos_CartaElectronica_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Articulos_CartaElectronica_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnDescripcion_idioma1 = MyBase.Columns("Descripcion_idioma1")
            Me.columnDescripcion_Ampliada_Idioma1 = MyBase.Columns("Descripcion_Ampliada_Idioma1")
            Me.columnExplicacion_Detallada_Idioma1 = MyBase.Columns("Explicacion_Detallada_Idioma1")
            Me.columnDescripcion_Idioma2 = MyBase.Columns("Descripcion_Idioma2")
            Me.columnDescripcion_Ampliada_Idioma2 = MyBase.Columns("Descripcion_Ampliada_Idioma2")
            Me.columnDescripcion_Detallada_Idioma2 = MyBase.Columns("Descripcion_Detallada_Idioma2")
            Me.columnDescripcion_Idioma3 = MyBase.Columns("Descripcion_Idioma3")
            Me.columnDescripcion_Ampliada_Idioma3 = MyBase.Columns("Descripcion_Ampliada_Idioma3")
            Me.columnDescripcion_Detallada_Idioma3 = MyBase.Columns("Descripcion_Detallada_Idioma3")
            Me.columnDescripcion_Idioma4 = MyBase.Columns("Descripcion_Idioma4")
            Me.columnDescripcion_Ampliada_Idioma4 = MyBase.Columns("Descripcion_Ampliada_Idioma4")
            Me.columnDescripcion_Detallada_Idioma4 = MyBase.Columns("Descripcion_Detallada_Idioma4")
            Me.columnArticulo_Con_Alergias = MyBase.Columns("Articulo_Con_Alergias")
            Me.columnDescAmpliada_Alergias_Idioma1 = MyBase.Columns("DescAmpliada_Alergias_Idioma1")
            Me.columnDescAmpliada_Alergias_Idioma2 = MyBase.Columns("DescAmpliada_Alergias_Idioma2")
            Me.columnDescAmpliada_Alergias_Idioma3 = MyBase.Columns("DescAmpliada_Alergias_Idioma3")
            Me.columnDescAmpliada_Alergias_Idioma4 = MyBase.Columns("DescAmpliada_Alergias_Idioma4")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDescripcion_idioma1 = New Global.System.Data.DataColumn("Descripcion_idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_idioma1)
            Me.columnDescripcion_Ampliada_Idioma1 = New Global.System.Data.DataColumn("Descripcion_Ampliada_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada_Idioma1)
            Me.columnExplicacion_Detallada_Idioma1 = New Global.System.Data.DataColumn("Explicacion_Detallada_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExplicacion_Detallada_Idioma1)
            Me.columnDescripcion_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma2)
            Me.columnDescripcion_Ampliada_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Ampliada_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada_Idioma2)
            Me.columnDescripcion_Detallada_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Detallada_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Detallada_Idioma2)
            Me.columnDescripcion_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma3)
            Me.columnDescripcion_Ampliada_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Ampliada_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada_Idioma3)
            Me.columnDescripcion_Detallada_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Detallada_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Detallada_Idioma3)
            Me.columnDescripcion_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma4)
            Me.columnDescripcion_Ampliada_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Ampliada_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada_Idioma4)
            Me.columnDescripcion_Detallada_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Detallada_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Detallada_Idioma4)
            Me.columnArticulo_Con_Alergias = New Global.System.Data.DataColumn("Articulo_Con_Alergias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Con_Alergias)
            Me.columnDescAmpliada_Alergias_Idioma1 = New Global.System.Data.DataColumn("DescAmpliada_Alergias_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Alergias_Idioma1)
            Me.columnDescAmpliada_Alergias_Idioma2 = New Global.System.Data.DataColumn("DescAmpliada_Alergias_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Alergias_Idioma2)
            Me.columnDescAmpliada_Alergias_Idioma3 = New Global.System.Data.DataColumn("DescAmpliada_Alergias_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Alergias_Idioma3)
            Me.columnDescAmpliada_Alergias_Idioma4 = New Global.System.Data.DataColumn("DescAmpliada_Alergias_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Alergias_Idioma4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo}, true))
            Me.columnArticulo.AllowDBNull = false
        End Sub

        Public Function NewArticulos_CartaElectronica_CabeceraRow() As Articulos_CartaElectronica_CabeceraRow
            Return CType(Me.NewRow,Articulos_CartaElectronica_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articulos_CartaElectronica_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articulos_CartaElectronica_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articulos_CartaElectronica_CabeceraRowChanged(Me, New Articulos_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Articulos_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articulos_CartaElectronica_CabeceraRowChanging(Me, New Articulos_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Articulos_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articulos_CartaElectronica_CabeceraRowDeleted(Me, New Articulos_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Articulos_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articulos_CartaElectronica_CabeceraRowDeleting(Me, New Articulos_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Articulos_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveArticulos_CartaElectronica_CabeceraRow(ByVal row As Articulos_CartaElectronica_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Articulos_CartaElectronica_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableArticulos_CartaElectronica_Cabecera As Articulos_CartaElectronica_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos_CartaElectronica_Cabecera = CType(Me.Table,Articulos_CartaElectronica_CabeceraDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.ArticuloColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Descripcion_idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_idioma1' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_idioma1Column) = value
            End Set
        End Property

        Public Property Descripcion_Ampliada_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada_Idioma1' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma1Column) = value
            End Set
        End Property

        Public Property Explicacion_Detallada_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Explicacion_Detallada_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Explicacion_Detallada_Idioma1' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Explicacion_Detallada_Idioma1Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma2' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Idioma2Column) = value
            End Set
        End Property

        Public Property Descripcion_Ampliada_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada_Idioma2' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma2Column) = value
            End Set
        End Property

        Public Property Descripcion_Detallada_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Detallada_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Detallada_Idioma2' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Detallada_Idioma2Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma3' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Idioma3Column) = value
            End Set
        End Property

        Public Property Descripcion_Ampliada_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada_Idioma3' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma3Column) = value
            End Set
        End Property

        Public Property Descripcion_Detallada_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Detallada_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Detallada_Idioma3' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Detallada_Idioma3Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma4' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Idioma4Column) = value
            End Set
        End Property

        Public Property Descripcion_Ampliada_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ampliada_Idioma4' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Ampliada_Idioma4Column) = value
            End Set
        End Property

        Public Property Descripcion_Detallada_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Detallada_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Detallada_Idioma4' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Descripcion_Detallada_Idioma4Column) = value
            End Set
        End Property

        Public Property Articulo_Con_Alergias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.Articulo_Con_AlergiasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Con_Alergias' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.Articulo_Con_AlergiasColumn) = value
            End Set
        End Property

        Public Property DescAmpliada_Alergias_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescAmpliada_Alergias_Idioma1' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma1Column) = value
            End Set
        End Property

        Public Property DescAmpliada_Alergias_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescAmpliada_Alergias_Idioma2' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma2Column) = value
            End Set
        End Property

        Public Property DescAmpliada_Alergias_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescAmpliada_Alergias_Idioma3' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma3Column) = value
            End Set
        End Property

        Public Property DescAmpliada_Alergias_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescAmpliada_Alergias_Idioma4' in table 'Articulos_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_CartaElectronica_Cabecera.DescAmpliada_Alergias_Idioma4Column) = value
            End Set
        End Property
    End Class

    Public Class Articulos_CartaElectronica_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Articulos_CartaElectronica_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Articulos_CartaElectronica_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Articulos_CartaElectronica_CabeceraRow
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
