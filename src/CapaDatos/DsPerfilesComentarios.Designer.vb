Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilesComentarios: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilesComentarios
    Inherits Global.System.Data.DataSet

    Private tablePerfilesDesgloseComentarios As PerfilesDesgloseComentariosDataTable
    Private tablePerfilesDeComentarios As PerfilesDeComentariosDataTable
    Private tablePerfilesGrupoComentarios As PerfilesGrupoComentariosDataTable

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
    Public ReadOnly Property PerfilesDesgloseComentarios() As PerfilesDesgloseComentariosDataTable
        Get
            Return Me.tablePerfilesDesgloseComentarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerfilesDeComentarios() As PerfilesDeComentariosDataTable
        Get
            Return Me.tablePerfilesDeComentarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerfilesGrupoComentarios() As PerfilesGrupoComentariosDataTable
        Get
            Return Me.tablePerfilesGrupoComentarios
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
        Dim cln As DsPerfilesComentarios = CType(MyBase.Clone,DsPerfilesComentarios)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePerfilesDesgloseComentarios = CType(MyBase.Tables("PerfilesDesgloseComentarios"),PerfilesDesgloseComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfilesDesgloseComentarios) Is Nothing) Then
                Me.tablePerfilesDesgloseComentarios.InitVars
            End If
        End If
        Me.tablePerfilesDeComentarios = CType(MyBase.Tables("PerfilesDeComentarios"),PerfilesDeComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfilesDeComentarios) Is Nothing) Then
                Me.tablePerfilesDeComentarios.InitVars
            End If
        End If
        Me.tablePerfilesGrupoComentarios = CType(MyBase.Tables("PerfilesGrupoComentarios"),PerfilesGrupoComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfilesGrupoComentarios) Is Nothing) Then
                Me.tablePerfilesGrupoComentarios.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilesComentarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilesComentarios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePerfilesDesgloseComentarios = New PerfilesDesgloseComentariosDataTable()
        MyBase.Tables.Add(Me.tablePerfilesDesgloseComentarios)
        Me.tablePerfilesDeComentarios = New PerfilesDeComentariosDataTable()
        MyBase.Tables.Add(Me.tablePerfilesDeComentarios)
        Me.tablePerfilesGrupoComentarios = New PerfilesGrupoComentariosDataTable()
        MyBase.Tables.Add(Me.tablePerfilesGrupoComentarios)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub PerfilesDesgloseComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfilesDesgloseComentariosRowChangeEvent)

    Partial Public Class PerfilesDesgloseComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerfilesDesgloseComentariosRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Private columnComentario As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PerfilesDesgloseComentarios"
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

        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property

        Public ReadOnly Property ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfilesDesgloseComentariosRow
            Get
                Return CType(Me.Rows(index),PerfilesDesgloseComentariosRow)
            End Get
        End Property

        Public Event PerfilesDesgloseComentariosRowChanging As PerfilesDesgloseComentariosRowChangeEventHandler

        Public Event PerfilesDesgloseComentariosRowChanged As PerfilesDesgloseComentariosRowChangeEventHandler

        Public Event PerfilesDesgloseComentariosRowDeleting As PerfilesDesgloseComentariosRowChangeEventHandler

        Public Event PerfilesDesgloseComentariosRowDeleted As PerfilesDesgloseComentariosRowChangeEventHandler

        Public Overloads Sub AddPerfilesDesgloseComentariosRow(ByVal row As PerfilesDesgloseComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfilesDesgloseComentariosRow(ByVal Perfil As Decimal, ByVal Linea As Decimal, ByVal Grupo As Decimal, ByVal Comentario As Decimal, ByVal Descripcion As String, ByVal Posicion As Decimal) As PerfilesDesgloseComentariosRow
            Dim rowPerfilesDesgloseComentariosRow As PerfilesDesgloseComentariosRow = CType(Me.NewRow,PerfilesDesgloseComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Linea, Grupo, Comentario, Descripcion, Posicion}
            rowPerfilesDesgloseComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfilesDesgloseComentariosRow)
            Return rowPerfilesDesgloseComentariosRow
        End Function

        Public Function FindByLineaPerfil(ByVal Linea As Decimal, ByVal Perfil As Decimal) As PerfilesDesgloseComentariosRow
            Return CType(Me.Rows.Find(New Object() {Linea, Perfil}),PerfilesDesgloseComentariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerfilesDesgloseComentariosDataTable = CType(MyBase.Clone,PerfilesDesgloseComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerfilesDesgloseComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnComentario = MyBase.Columns("Comentario")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPosicion = MyBase.Columns("Posicion")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnComentario = New Global.System.Data.DataColumn("Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnPerfil}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnPerfil.AllowDBNull = false
        End Sub

        Public Function NewPerfilesDesgloseComentariosRow() As PerfilesDesgloseComentariosRow
            Return CType(Me.NewRow,PerfilesDesgloseComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerfilesDesgloseComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerfilesDesgloseComentariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerfilesDesgloseComentariosRowChanged(Me, New PerfilesDesgloseComentariosRowChangeEvent(CType(e.Row,PerfilesDesgloseComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerfilesDesgloseComentariosRowChanging(Me, New PerfilesDesgloseComentariosRowChangeEvent(CType(e.Row,PerfilesDesgloseComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerfilesDesgloseComentariosRowDeleted(Me, New PerfilesDesgloseComentariosRowChangeEvent(CType(e.Row,PerfilesDesgloseComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerfilesDesgloseComentariosRowDeleting(Me, New PerfilesDesgloseComentariosRowChangeEvent(CType(e.Row,PerfilesDesgloseComentariosRow), e.Action))
        End Sub

        Public Sub RemovePerfilesDesgloseComentariosRow(ByVal row As PerfilesDesgloseComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerfilesDesgloseComentariosRow
        Inherits Global.System.Data.DataRow

        Private tablePerfilesDesgloseComentarios As PerfilesDesgloseComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfilesDesgloseComentarios = CType(Me.Table,PerfilesDesgloseComentariosDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDesgloseComentarios.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'PerfilesDesgloseComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDesgloseComentarios.PerfilColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDesgloseComentarios.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PerfilesDesgloseComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDesgloseComentarios.LineaColumn) = value
            End Set
        End Property

        Public Property Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDesgloseComentarios.GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo' in table 'PerfilesDesgloseComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDesgloseComentarios.GrupoColumn) = value
            End Set
        End Property

        Public Property Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDesgloseComentarios.ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario' in table 'PerfilesDesgloseComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDesgloseComentarios.ComentarioColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDesgloseComentarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PerfilesDesgloseComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDesgloseComentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDesgloseComentarios.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'PerfilesDesgloseComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDesgloseComentarios.PosicionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesDesgloseComentarios.DescripcionColumn)
        End Function

        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesDesgloseComentarios.PosicionColumn)
        End Function
    End Class

    Public Class PerfilesDesgloseComentariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PerfilesDesgloseComentariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerfilesDesgloseComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerfilesDesgloseComentariosRow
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
    Public Delegate Sub PerfilesDeComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfilesDeComentariosRowChangeEvent)

    Partial Public Class PerfilesDeComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerfilesDeComentariosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PerfilesDeComentarios"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfilesDeComentariosRow
            Get
                Return CType(Me.Rows(index),PerfilesDeComentariosRow)
            End Get
        End Property

        Public Event PerfilesDeComentariosRowChanging As PerfilesDeComentariosRowChangeEventHandler

        Public Event PerfilesDeComentariosRowChanged As PerfilesDeComentariosRowChangeEventHandler

        Public Event PerfilesDeComentariosRowDeleting As PerfilesDeComentariosRowChangeEventHandler

        Public Event PerfilesDeComentariosRowDeleted As PerfilesDeComentariosRowChangeEventHandler

        Public Overloads Sub AddPerfilesDeComentariosRow(ByVal row As PerfilesDeComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfilesDeComentariosRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As PerfilesDeComentariosRow
            Dim rowPerfilesDeComentariosRow As PerfilesDeComentariosRow = CType(Me.NewRow,PerfilesDeComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowPerfilesDeComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfilesDeComentariosRow)
            Return rowPerfilesDeComentariosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As PerfilesDeComentariosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PerfilesDeComentariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerfilesDeComentariosDataTable = CType(MyBase.Clone,PerfilesDeComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerfilesDeComentariosDataTable()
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

        Public Function NewPerfilesDeComentariosRow() As PerfilesDeComentariosRow
            Return CType(Me.NewRow,PerfilesDeComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerfilesDeComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerfilesDeComentariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerfilesDeComentariosRowChanged(Me, New PerfilesDeComentariosRowChangeEvent(CType(e.Row,PerfilesDeComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerfilesDeComentariosRowChanging(Me, New PerfilesDeComentariosRowChangeEvent(CType(e.Row,PerfilesDeComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerfilesDeComentariosRowDeleted(Me, New PerfilesDeComentariosRowChangeEvent(CType(e.Row,PerfilesDeComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerfilesDeComentariosRowDeleting(Me, New PerfilesDeComentariosRowChangeEvent(CType(e.Row,PerfilesDeComentariosRow), e.Action))
        End Sub

        Public Sub RemovePerfilesDeComentariosRow(ByVal row As PerfilesDeComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerfilesDeComentariosRow
        Inherits Global.System.Data.DataRow
        Private tablePerfilesDeComentarios As PerfilesDeComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfilesDeComentarios = CType(Me.Table,PerfilesDeComentariosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDeComentarios.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PerfilesDeComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDeComentarios.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesDeComentarios.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePerfilesDeComentarios.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesDeComentarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PerfilesDeComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesDeComentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesDeComentarios.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePerfilesDeComentarios.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class PerfilesDeComentariosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PerfilesDeComentariosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerfilesDeComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerfilesDeComentariosRow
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

    Public Delegate Sub PerfilesGrupoComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfilesGrupoComentariosRowChangeEvent)

    Partial Public Class PerfilesGrupoComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerfilesGrupoComentariosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnGrupo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PerfilesGrupoComentarios"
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

        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfilesGrupoComentariosRow
            Get
                Return CType(Me.Rows(index),PerfilesGrupoComentariosRow)
            End Get
        End Property

        Public Event PerfilesGrupoComentariosRowChanging As PerfilesGrupoComentariosRowChangeEventHandler

        Public Event PerfilesGrupoComentariosRowChanged As PerfilesGrupoComentariosRowChangeEventHandler

        Public Event PerfilesGrupoComentariosRowDeleting As PerfilesGrupoComentariosRowChangeEventHandler

        Public Event PerfilesGrupoComentariosRowDeleted As PerfilesGrupoComentariosRowChangeEventHandler

        Public Overloads Sub AddPerfilesGrupoComentariosRow(ByVal row As PerfilesGrupoComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfilesGrupoComentariosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Grupo As Decimal) As PerfilesGrupoComentariosRow
            Dim rowPerfilesGrupoComentariosRow As PerfilesGrupoComentariosRow = CType(Me.NewRow,PerfilesGrupoComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Grupo}
            rowPerfilesGrupoComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfilesGrupoComentariosRow)
            Return rowPerfilesGrupoComentariosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As PerfilesGrupoComentariosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),PerfilesGrupoComentariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerfilesGrupoComentariosDataTable = CType(MyBase.Clone,PerfilesGrupoComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerfilesGrupoComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnGrupo = MyBase.Columns("Grupo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfilesGrupoComentariosRow() As PerfilesGrupoComentariosRow
            Return CType(Me.NewRow,PerfilesGrupoComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerfilesGrupoComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerfilesGrupoComentariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerfilesGrupoComentariosRowChanged(Me, New PerfilesGrupoComentariosRowChangeEvent(CType(e.Row,PerfilesGrupoComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerfilesGrupoComentariosRowChanging(Me, New PerfilesGrupoComentariosRowChangeEvent(CType(e.Row,PerfilesGrupoComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerfilesGrupoComentariosRowDeleted(Me, New PerfilesGrupoComentariosRowChangeEvent(CType(e.Row,PerfilesGrupoComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerfilesGrupoComentariosRowDeleting(Me, New PerfilesGrupoComentariosRowChangeEvent(CType(e.Row,PerfilesGrupoComentariosRow), e.Action))
        End Sub

        Public Sub RemovePerfilesGrupoComentariosRow(ByVal row As PerfilesGrupoComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerfilesGrupoComentariosRow
        Inherits Global.System.Data.DataRow
        Private tablePerfilesGrupoComentarios As PerfilesGrupoComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfilesGrupoComentarios = CType(Me.Table,PerfilesGrupoComentariosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesGrupoComentarios.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PerfilesGrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesGrupoComentarios.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesGrupoComentarios.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePerfilesGrupoComentarios.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesGrupoComentarios.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PerfilesGrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesGrupoComentarios.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesGrupoComentarios.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePerfilesGrupoComentarios.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilesGrupoComentarios.GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo' in table 'PerfilesGrupoComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilesGrupoComentarios.GrupoColumn) = value
            End Set
        End Property

        Public Function IsGrupoNull() As Boolean
            Return Me.IsNull(Me.tablePerfilesGrupoComentarios.GrupoColumn)
        End Function

        Public Sub SetGrupoNull()
            Me(Me.tablePerfilesGrupoComentarios.GrupoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class PerfilesGrupoComentariosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PerfilesGrupoComentariosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerfilesGrupoComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerfilesGrupoComentariosRow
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
