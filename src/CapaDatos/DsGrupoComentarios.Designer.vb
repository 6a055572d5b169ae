Option Strict Off
Option Explicit On

' Typed DataSet DsGrupoComentarios: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGrupoComentarios
    Inherits Global.System.Data.DataSet

    Private tableGrupoComentarios As GrupoComentariosDataTable
    Private tableGrupoComentarios_Lineas_Idiomas As GrupoComentarios_Lineas_IdiomasDataTable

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
    Public ReadOnly Property GrupoComentarios() As GrupoComentariosDataTable
        Get
            Return Me.tableGrupoComentarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupoComentarios_Lineas_Idiomas() As GrupoComentarios_Lineas_IdiomasDataTable
        Get
            Return Me.tableGrupoComentarios_Lineas_Idiomas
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
        Dim cln As DsGrupoComentarios = CType(MyBase.Clone,DsGrupoComentarios)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGrupoComentarios = CType(MyBase.Tables("GrupoComentarios"),GrupoComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrupoComentarios) Is Nothing) Then
                Me.tableGrupoComentarios.InitVars
            End If
        End If
        Me.tableGrupoComentarios_Lineas_Idiomas = CType(MyBase.Tables("GrupoComentarios_Lineas_Idiomas"),GrupoComentarios_Lineas_IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrupoComentarios_Lineas_Idiomas) Is Nothing) Then
                Me.tableGrupoComentarios_Lineas_Idiomas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGrupoComentarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGrupoComentarios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGrupoComentarios = New GrupoComentariosDataTable()
        MyBase.Tables.Add(Me.tableGrupoComentarios)
        Me.tableGrupoComentarios_Lineas_Idiomas = New GrupoComentarios_Lineas_IdiomasDataTable()
        MyBase.Tables.Add(Me.tableGrupoComentarios_Lineas_Idiomas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub GrupoComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As GrupoComentariosRowChangeEvent)

    Partial Public Class GrupoComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of GrupoComentariosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnLinea_grafica1 As Global.System.Data.DataColumn

        Private columnLinea_grafica2 As Global.System.Data.DataColumn

        Private columnLinea_grafica3 As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnRuta_Imagen As Global.System.Data.DataColumn

        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "GrupoComentarios"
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

        Public ReadOnly Property Linea_grafica1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_grafica1
            End Get
        End Property

        Public ReadOnly Property Linea_grafica2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_grafica2
            End Get
        End Property

        Public ReadOnly Property Linea_grafica3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_grafica3
            End Get
        End Property

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        Public ReadOnly Property Ruta_ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Imagen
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As GrupoComentariosRow
            Get
                Return CType(Me.Rows(index),GrupoComentariosRow)
            End Get
        End Property

        Public Event GrupoComentariosRowChanging As GrupoComentariosRowChangeEventHandler

        Public Event GrupoComentariosRowChanged As GrupoComentariosRowChangeEventHandler

        Public Event GrupoComentariosRowDeleting As GrupoComentariosRowChangeEventHandler

        Public Event GrupoComentariosRowDeleted As GrupoComentariosRowChangeEventHandler

        Public Overloads Sub AddGrupoComentariosRow(ByVal row As GrupoComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGrupoComentariosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Linea_grafica1 As String, ByVal Linea_grafica2 As String, ByVal Linea_grafica3 As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Imagen As String, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer) As GrupoComentariosRow
            Dim rowGrupoComentariosRow As GrupoComentariosRow = CType(Me.NewRow,GrupoComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Linea_grafica1, Linea_grafica2, Linea_grafica3, Descripcion_Abreviada, Ruta_Imagen, Color_Fondo, Color_Letra}
            rowGrupoComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGrupoComentariosRow)
            Return rowGrupoComentariosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As GrupoComentariosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),GrupoComentariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GrupoComentariosDataTable = CType(MyBase.Clone,GrupoComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GrupoComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnLinea_grafica1 = MyBase.Columns("Linea_grafica1")
            Me.columnLinea_grafica2 = MyBase.Columns("Linea_grafica2")
            Me.columnLinea_grafica3 = MyBase.Columns("Linea_grafica3")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Imagen = MyBase.Columns("Ruta_Imagen")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnLinea_grafica1 = New Global.System.Data.DataColumn("Linea_grafica1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_grafica1)
            Me.columnLinea_grafica2 = New Global.System.Data.DataColumn("Linea_grafica2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_grafica2)
            Me.columnLinea_grafica3 = New Global.System.Data.DataColumn("Linea_grafica3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_grafica3)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Imagen = New Global.System.Data.DataColumn("Ruta_Imagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Imagen)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewGrupoComentariosRow() As GrupoComentariosRow
            Return CType(Me.NewRow,GrupoComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GrupoComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GrupoComentariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GrupoComentariosRowChanged(Me, New GrupoComentariosRowChangeEvent(CType(e.Row,GrupoComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GrupoComentariosRowChanging(Me, New GrupoComentariosRowChangeEvent(CType(e.Row,GrupoComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GrupoComentariosRowDeleted(Me, New GrupoComentariosRowChangeEvent(CType(e.Row,GrupoComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GrupoComentariosRowDeleting(Me, New GrupoComentariosRowChangeEvent(CType(e.Row,GrupoComentariosRow), e.Action))
        End Sub

        Public Sub RemoveGrupoComentariosRow(ByVal row As GrupoComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class GrupoComentariosRow
        Inherits Global.System.Data.DataRow

        Private tableGrupoComentarios As GrupoComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGrupoComentarios = CType(Me.Table,GrupoComentariosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Linea_grafica1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Linea_grafica1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_grafica1' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Linea_grafica1Column) = value
            End Set
        End Property

        Public Property Linea_grafica2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Linea_grafica2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_grafica2' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Linea_grafica2Column) = value
            End Set
        End Property

        Public Property Linea_grafica3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Linea_grafica3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_grafica3' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Linea_grafica3Column) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Ruta_Imagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Ruta_ImagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Imagen' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Ruta_ImagenColumn) = value
            End Set
        End Property

        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Color_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'GrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios.Color_LetraColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableGrupoComentarios.DescripcionColumn)
        End Function
    End Class

    Public Class GrupoComentariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As GrupoComentariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As GrupoComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As GrupoComentariosRow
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
    Public Delegate Sub GrupoComentarios_Lineas_IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As GrupoComentarios_Lineas_IdiomasRowChangeEvent)

    Partial Public Class GrupoComentarios_Lineas_IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of GrupoComentarios_Lineas_IdiomasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCodigo_Idioma As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "GrupoComentarios_Lineas_Idiomas"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As GrupoComentarios_Lineas_IdiomasRow
            Get
                Return CType(Me.Rows(index),GrupoComentarios_Lineas_IdiomasRow)
            End Get
        End Property

        Public Event GrupoComentarios_Lineas_IdiomasRowChanging As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        Public Event GrupoComentarios_Lineas_IdiomasRowChanged As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        Public Event GrupoComentarios_Lineas_IdiomasRowDeleting As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        Public Event GrupoComentarios_Lineas_IdiomasRowDeleted As GrupoComentarios_Lineas_IdiomasRowChangeEventHandler

        Public Overloads Sub AddGrupoComentarios_Lineas_IdiomasRow(ByVal row As GrupoComentarios_Lineas_IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGrupoComentarios_Lineas_IdiomasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion As String) As GrupoComentarios_Lineas_IdiomasRow
            Dim rowGrupoComentarios_Lineas_IdiomasRow As GrupoComentarios_Lineas_IdiomasRow = CType(Me.NewRow,GrupoComentarios_Lineas_IdiomasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Codigo_Idioma, Descripcion}
            rowGrupoComentarios_Lineas_IdiomasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGrupoComentarios_Lineas_IdiomasRow)
            Return rowGrupoComentarios_Lineas_IdiomasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As GrupoComentarios_Lineas_IdiomasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),GrupoComentarios_Lineas_IdiomasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GrupoComentarios_Lineas_IdiomasDataTable = CType(MyBase.Clone,GrupoComentarios_Lineas_IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GrupoComentarios_Lineas_IdiomasDataTable()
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

        Public Function NewGrupoComentarios_Lineas_IdiomasRow() As GrupoComentarios_Lineas_IdiomasRow
            Return CType(Me.NewRow,GrupoComentarios_Lineas_IdiomasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GrupoComentarios_Lineas_IdiomasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GrupoComentarios_Lineas_IdiomasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowChanged(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowChanging(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowDeleted(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GrupoComentarios_Lineas_IdiomasRowDeleting(Me, New GrupoComentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,GrupoComentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Public Sub RemoveGrupoComentarios_Lineas_IdiomasRow(ByVal row As GrupoComentarios_Lineas_IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class GrupoComentarios_Lineas_IdiomasRow
        Inherits Global.System.Data.DataRow
        Private tableGrupoComentarios_Lineas_Idiomas As GrupoComentarios_Lineas_IdiomasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGrupoComentarios_Lineas_Idiomas = CType(Me.Table,GrupoComentarios_Lineas_IdiomasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios_Lineas_Idiomas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'GrupoComentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios_Lineas_Idiomas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableGrupoComentarios_Lineas_Idiomas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableGrupoComentarios_Lineas_Idiomas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios_Lineas_Idiomas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'GrupoComentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios_Lineas_Idiomas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableGrupoComentarios_Lineas_Idiomas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableGrupoComentarios_Lineas_Idiomas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios_Lineas_Idiomas.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'GrupoComentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios_Lineas_Idiomas.Codigo_IdiomaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableGrupoComentarios_Lineas_Idiomas.Codigo_IdiomaColumn)
        End Function

        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tableGrupoComentarios_Lineas_Idiomas.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableGrupoComentarios_Lineas_Idiomas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'GrupoComentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupoComentarios_Lineas_Idiomas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableGrupoComentarios_Lineas_Idiomas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableGrupoComentarios_Lineas_Idiomas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class GrupoComentarios_Lineas_IdiomasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As GrupoComentarios_Lineas_IdiomasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As GrupoComentarios_Lineas_IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As GrupoComentarios_Lineas_IdiomasRow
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
