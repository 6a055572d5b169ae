Option Strict Off
Option Explicit On

' Gaps of the typed DataSet DsPerfilesComentarios: the members, row classes and events that the
' designer pieces of the first commit name but no file holds, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilesComentarios
    Inherits Global.System.Data.DataSet

    Private tablePerfilesDesgloseComentarios As PerfilesDesgloseComentariosDataTable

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
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilesComentarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilesComentarios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePerfilesDesgloseComentarios = New PerfilesDesgloseComentariosDataTable()
        MyBase.Tables.Add(Me.tablePerfilesDesgloseComentarios)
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
End Class
