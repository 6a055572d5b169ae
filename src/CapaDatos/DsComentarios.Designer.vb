Option Strict Off
Option Explicit On

' Typed DataSet DsComentarios: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsComentarios
    Inherits Global.System.Data.DataSet

    Private tableComentarios As ComentariosDataTable
    Private tableComentarios_Lineas_Idiomas As Comentarios_Lineas_IdiomasDataTable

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
    Public ReadOnly Property Comentarios() As ComentariosDataTable
        Get
            Return Me.tableComentarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comentarios_Lineas_Idiomas() As Comentarios_Lineas_IdiomasDataTable
        Get
            Return Me.tableComentarios_Lineas_Idiomas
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
        Dim cln As DsComentarios = CType(MyBase.Clone,DsComentarios)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableComentarios = CType(MyBase.Tables("Comentarios"),ComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentarios) Is Nothing) Then
                Me.tableComentarios.InitVars
            End If
        End If
        Me.tableComentarios_Lineas_Idiomas = CType(MyBase.Tables("Comentarios_Lineas_Idiomas"),Comentarios_Lineas_IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentarios_Lineas_Idiomas) Is Nothing) Then
                Me.tableComentarios_Lineas_Idiomas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsComentarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsComentarios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableComentarios = New ComentariosDataTable()
        MyBase.Tables.Add(Me.tableComentarios)
        Me.tableComentarios_Lineas_Idiomas = New Comentarios_Lineas_IdiomasDataTable()
        MyBase.Tables.Add(Me.tableComentarios_Lineas_Idiomas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As ComentariosRowChangeEvent)

    Partial Public Class ComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComentariosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Private columnLinea_Grafico1 As Global.System.Data.DataColumn

        Private columnLinea_Grafico2 As Global.System.Data.DataColumn

        Private columnLinea_Grafico3 As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnRuta_Imagen As Global.System.Data.DataColumn

        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma2 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma3 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comentarios"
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

        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property

        Public ReadOnly Property Linea_Grafico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Grafico1
            End Get
        End Property

        Public ReadOnly Property Linea_Grafico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Grafico2
            End Get
        End Property

        Public ReadOnly Property Linea_Grafico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Grafico3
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

        Public ReadOnly Property Descripcion_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ComentariosRow
            Get
                Return CType(Me.Rows(index),ComentariosRow)
            End Get
        End Property

        Public Event ComentariosRowChanging As ComentariosRowChangeEventHandler

        Public Event ComentariosRowChanged As ComentariosRowChangeEventHandler

        Public Event ComentariosRowDeleting As ComentariosRowChangeEventHandler

        Public Event ComentariosRowDeleted As ComentariosRowChangeEventHandler

        Public Overloads Sub AddComentariosRow(ByVal row As ComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComentariosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Grupo As Decimal, ByVal Linea_Grafico1 As String, ByVal Linea_Grafico2 As String, ByVal Linea_Grafico3 As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Imagen As String, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String) As ComentariosRow
            Dim rowComentariosRow As ComentariosRow = CType(Me.NewRow,ComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Grupo, Linea_Grafico1, Linea_Grafico2, Linea_Grafico3, Descripcion_Abreviada, Ruta_Imagen, Color_Fondo, Color_Letra, Descripcion_Idioma2, Descripcion_Idioma3, Descripcion_Idioma4}
            rowComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentariosRow)
            Return rowComentariosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ComentariosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ComentariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComentariosDataTable = CType(MyBase.Clone,ComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnLinea_Grafico1 = MyBase.Columns("Linea_Grafico1")
            Me.columnLinea_Grafico2 = MyBase.Columns("Linea_Grafico2")
            Me.columnLinea_Grafico3 = MyBase.Columns("Linea_Grafico3")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Imagen = MyBase.Columns("Ruta_Imagen")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
            Me.columnDescripcion_Idioma2 = MyBase.Columns("Descripcion_Idioma2")
            Me.columnDescripcion_Idioma3 = MyBase.Columns("Descripcion_Idioma3")
            Me.columnDescripcion_Idioma4 = MyBase.Columns("Descripcion_Idioma4")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnLinea_Grafico1 = New Global.System.Data.DataColumn("Linea_Grafico1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Grafico1)
            Me.columnLinea_Grafico2 = New Global.System.Data.DataColumn("Linea_Grafico2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Grafico2)
            Me.columnLinea_Grafico3 = New Global.System.Data.DataColumn("Linea_Grafico3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Grafico3)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Imagen = New Global.System.Data.DataColumn("Ruta_Imagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Imagen)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.columnDescripcion_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma2)
            Me.columnDescripcion_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma3)
            Me.columnDescripcion_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewComentariosRow() As ComentariosRow
            Return CType(Me.NewRow,ComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComentariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComentariosRowChanged(Me, New ComentariosRowChangeEvent(CType(e.Row,ComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComentariosRowChanging(Me, New ComentariosRowChangeEvent(CType(e.Row,ComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComentariosRowDeleted(Me, New ComentariosRowChangeEvent(CType(e.Row,ComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComentariosRowDeleting(Me, New ComentariosRowChangeEvent(CType(e.Row,ComentariosRow), e.Action))
        End Sub

        Public Sub RemoveComentariosRow(ByVal row As ComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ComentariosRow
        Inherits Global.System.Data.DataRow

        Private tableComentarios As ComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentarios = CType(Me.Table,ComentariosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.GrupoColumn) = value
            End Set
        End Property

        Public Property Linea_Grafico1() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Linea_Grafico1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Grafico1' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Linea_Grafico1Column) = value
            End Set
        End Property

        Public Property Linea_Grafico2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Linea_Grafico2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Grafico2' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Linea_Grafico2Column) = value
            End Set
        End Property

        Public Property Linea_Grafico3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Linea_Grafico3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Grafico3' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Linea_Grafico3Column) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Ruta_Imagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Ruta_ImagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Imagen' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Ruta_ImagenColumn) = value
            End Set
        End Property

        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Color_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Color_LetraColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Descripcion_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma2' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Descripcion_Idioma2Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Descripcion_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma3' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Descripcion_Idioma3Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios.Descripcion_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma4' in table 'Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios.Descripcion_Idioma4Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComentarios.DescripcionColumn)
        End Function
    End Class

    Public Class ComentariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ComentariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ComentariosRow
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
    Public Delegate Sub Comentarios_Lineas_IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As Comentarios_Lineas_IdiomasRowChangeEvent)

    Partial Public Class Comentarios_Lineas_IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comentarios_Lineas_IdiomasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCodigo_Idioma As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comentarios_Lineas_Idiomas"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comentarios_Lineas_IdiomasRow
            Get
                Return CType(Me.Rows(index),Comentarios_Lineas_IdiomasRow)
            End Get
        End Property

        Public Event Comentarios_Lineas_IdiomasRowChanging As Comentarios_Lineas_IdiomasRowChangeEventHandler

        Public Event Comentarios_Lineas_IdiomasRowChanged As Comentarios_Lineas_IdiomasRowChangeEventHandler

        Public Event Comentarios_Lineas_IdiomasRowDeleting As Comentarios_Lineas_IdiomasRowChangeEventHandler

        Public Event Comentarios_Lineas_IdiomasRowDeleted As Comentarios_Lineas_IdiomasRowChangeEventHandler

        Public Overloads Sub AddComentarios_Lineas_IdiomasRow(ByVal row As Comentarios_Lineas_IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComentarios_Lineas_IdiomasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion As String) As Comentarios_Lineas_IdiomasRow
            Dim rowComentarios_Lineas_IdiomasRow As Comentarios_Lineas_IdiomasRow = CType(Me.NewRow,Comentarios_Lineas_IdiomasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Codigo_Idioma, Descripcion}
            rowComentarios_Lineas_IdiomasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentarios_Lineas_IdiomasRow)
            Return rowComentarios_Lineas_IdiomasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Comentarios_Lineas_IdiomasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Comentarios_Lineas_IdiomasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comentarios_Lineas_IdiomasDataTable = CType(MyBase.Clone,Comentarios_Lineas_IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comentarios_Lineas_IdiomasDataTable()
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

        Public Function NewComentarios_Lineas_IdiomasRow() As Comentarios_Lineas_IdiomasRow
            Return CType(Me.NewRow,Comentarios_Lineas_IdiomasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comentarios_Lineas_IdiomasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comentarios_Lineas_IdiomasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comentarios_Lineas_IdiomasRowChanged(Me, New Comentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,Comentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comentarios_Lineas_IdiomasRowChanging(Me, New Comentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,Comentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comentarios_Lineas_IdiomasRowDeleted(Me, New Comentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,Comentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comentarios_Lineas_IdiomasRowDeleting(Me, New Comentarios_Lineas_IdiomasRowChangeEvent(CType(e.Row,Comentarios_Lineas_IdiomasRow), e.Action))
        End Sub

        Public Sub RemoveComentarios_Lineas_IdiomasRow(ByVal row As Comentarios_Lineas_IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comentarios_Lineas_IdiomasRow
        Inherits Global.System.Data.DataRow
        Private tableComentarios_Lineas_Idiomas As Comentarios_Lineas_IdiomasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentarios_Lineas_Idiomas = CType(Me.Table,Comentarios_Lineas_IdiomasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas_Idiomas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Comentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas_Idiomas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas_Idiomas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableComentarios_Lineas_Idiomas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas_Idiomas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas_Idiomas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas_Idiomas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableComentarios_Lineas_Idiomas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas_Idiomas.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'Comentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas_Idiomas.Codigo_IdiomaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas_Idiomas.Codigo_IdiomaColumn)
        End Function

        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tableComentarios_Lineas_Idiomas.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Lineas_Idiomas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comentarios_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Lineas_Idiomas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Lineas_Idiomas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComentarios_Lineas_Idiomas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Comentarios_Lineas_IdiomasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Comentarios_Lineas_IdiomasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comentarios_Lineas_IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comentarios_Lineas_IdiomasRow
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
