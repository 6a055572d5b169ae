Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilesComentariosTpv: the comment groups and comments of the terminal's
' comment profiles, in the designer's shape from the columns their callers read.

Partial Public Class DsPerfilesComentariosTpv
    Inherits Global.System.Data.DataSet

    Private tableTpv_GruposComentariosPerfil As Tpv_GruposComentariosPerfilDataTable

    Private tableTpv_ComentariosPerfil As Tpv_ComentariosPerfilDataTable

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
    Public ReadOnly Property Tpv_GruposComentariosPerfil() As Tpv_GruposComentariosPerfilDataTable
        Get
            Return Me.tableTpv_GruposComentariosPerfil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_ComentariosPerfil() As Tpv_ComentariosPerfilDataTable
        Get
            Return Me.tableTpv_ComentariosPerfil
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
        Dim cln As DsPerfilesComentariosTpv = CType(MyBase.Clone,DsPerfilesComentariosTpv)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTpv_GruposComentariosPerfil = CType(MyBase.Tables("Tpv_GruposComentariosPerfil"),Tpv_GruposComentariosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_GruposComentariosPerfil) Is Nothing) Then
                Me.tableTpv_GruposComentariosPerfil.InitVars
            End If
        End If
        Me.tableTpv_ComentariosPerfil = CType(MyBase.Tables("Tpv_ComentariosPerfil"),Tpv_ComentariosPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_ComentariosPerfil) Is Nothing) Then
                Me.tableTpv_ComentariosPerfil.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilesComentariosTpv"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilesComentariosTpv.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTpv_GruposComentariosPerfil = New Tpv_GruposComentariosPerfilDataTable()
        MyBase.Tables.Add(Me.tableTpv_GruposComentariosPerfil)
        Me.tableTpv_ComentariosPerfil = New Tpv_ComentariosPerfilDataTable()
        MyBase.Tables.Add(Me.tableTpv_ComentariosPerfil)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Tpv_GruposComentariosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_GruposComentariosPerfilRowChangeEvent)

    Public Delegate Sub Tpv_ComentariosPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ComentariosPerfilRowChangeEvent)

    Partial Public Class Tpv_GruposComentariosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_GruposComentariosPerfilRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_GruposComentariosPerfil"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_GruposComentariosPerfilRow
            Get
                Return CType(Me.Rows(index),Tpv_GruposComentariosPerfilRow)
            End Get
        End Property

        Public Event Tpv_GruposComentariosPerfilRowChanging As Tpv_GruposComentariosPerfilRowChangeEventHandler

        Public Event Tpv_GruposComentariosPerfilRowChanged As Tpv_GruposComentariosPerfilRowChangeEventHandler

        Public Event Tpv_GruposComentariosPerfilRowDeleting As Tpv_GruposComentariosPerfilRowChangeEventHandler

        Public Event Tpv_GruposComentariosPerfilRowDeleted As Tpv_GruposComentariosPerfilRowChangeEventHandler

        Public Overloads Sub AddTpv_GruposComentariosPerfilRow(ByVal row As Tpv_GruposComentariosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTpv_GruposComentariosPerfilRow(ByVal Perfil As Decimal, ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Posicion As Decimal) As Tpv_GruposComentariosPerfilRow
            Dim rowTpv_GruposComentariosPerfilRow As Tpv_GruposComentariosPerfilRow = CType(Me.NewRow,Tpv_GruposComentariosPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Codigo, Descripcion, Posicion}
            rowTpv_GruposComentariosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_GruposComentariosPerfilRow)
            Return rowTpv_GruposComentariosPerfilRow
        End Function

        Public Function FindByPerfilCodigo(ByVal Perfil As Decimal, ByVal Codigo As Decimal) As Tpv_GruposComentariosPerfilRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Codigo}),Tpv_GruposComentariosPerfilRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_GruposComentariosPerfilDataTable = CType(MyBase.Clone,Tpv_GruposComentariosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_GruposComentariosPerfilDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPosicion = MyBase.Columns("Posicion")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnCodigo}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTpv_GruposComentariosPerfilRow() As Tpv_GruposComentariosPerfilRow
            Return CType(Me.NewRow,Tpv_GruposComentariosPerfilRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_GruposComentariosPerfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_GruposComentariosPerfilRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_GruposComentariosPerfilRowChanged(Me, New Tpv_GruposComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_GruposComentariosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_GruposComentariosPerfilRowChanging(Me, New Tpv_GruposComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_GruposComentariosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_GruposComentariosPerfilRowDeleted(Me, New Tpv_GruposComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_GruposComentariosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_GruposComentariosPerfilRowDeleting(Me, New Tpv_GruposComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_GruposComentariosPerfilRow), e.Action))
        End Sub

        Public Sub RemoveTpv_GruposComentariosPerfilRow(ByVal row As Tpv_GruposComentariosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_GruposComentariosPerfilRow
        Inherits Global.System.Data.DataRow

        Private tableTpv_GruposComentariosPerfil As Tpv_GruposComentariosPerfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_GruposComentariosPerfil = CType(Me.Table,Tpv_GruposComentariosPerfilDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_GruposComentariosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Tpv_GruposComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_GruposComentariosPerfil.PerfilColumn) = value
            End Set
        End Property

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_GruposComentariosPerfil.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tpv_GruposComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_GruposComentariosPerfil.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_GruposComentariosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tpv_GruposComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_GruposComentariosPerfil.DescripcionColumn) = value
            End Set
        End Property

        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_GruposComentariosPerfil.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'Tpv_GruposComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_GruposComentariosPerfil.PosicionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTpv_GruposComentariosPerfil.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTpv_GruposComentariosPerfil.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tableTpv_GruposComentariosPerfil.PosicionColumn)
        End Function

        Public Sub SetPosicionNull()
            Me(Me.tableTpv_GruposComentariosPerfil.PosicionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Tpv_GruposComentariosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_GruposComentariosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tpv_GruposComentariosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_GruposComentariosPerfilRow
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

    Partial Public Class Tpv_ComentariosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ComentariosPerfilRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_ComentariosPerfil"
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

        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property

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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ComentariosPerfilRow
            Get
                Return CType(Me.Rows(index),Tpv_ComentariosPerfilRow)
            End Get
        End Property

        Public Event Tpv_ComentariosPerfilRowChanging As Tpv_ComentariosPerfilRowChangeEventHandler

        Public Event Tpv_ComentariosPerfilRowChanged As Tpv_ComentariosPerfilRowChangeEventHandler

        Public Event Tpv_ComentariosPerfilRowDeleting As Tpv_ComentariosPerfilRowChangeEventHandler

        Public Event Tpv_ComentariosPerfilRowDeleted As Tpv_ComentariosPerfilRowChangeEventHandler

        Public Overloads Sub AddTpv_ComentariosPerfilRow(ByVal row As Tpv_ComentariosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTpv_ComentariosPerfilRow(ByVal Perfil As Decimal, ByVal Grupo As Decimal, ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Posicion As Decimal) As Tpv_ComentariosPerfilRow
            Dim rowTpv_ComentariosPerfilRow As Tpv_ComentariosPerfilRow = CType(Me.NewRow,Tpv_ComentariosPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Grupo, Codigo, Descripcion, Posicion}
            rowTpv_ComentariosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_ComentariosPerfilRow)
            Return rowTpv_ComentariosPerfilRow
        End Function

        Public Function FindByPerfilGrupoCodigo(ByVal Perfil As Decimal, ByVal Grupo As Decimal, ByVal Codigo As Decimal) As Tpv_ComentariosPerfilRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Grupo, Codigo}),Tpv_ComentariosPerfilRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_ComentariosPerfilDataTable = CType(MyBase.Clone,Tpv_ComentariosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_ComentariosPerfilDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPosicion = MyBase.Columns("Posicion")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnGrupo, Me.columnCodigo}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnGrupo.AllowDBNull = false
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTpv_ComentariosPerfilRow() As Tpv_ComentariosPerfilRow
            Return CType(Me.NewRow,Tpv_ComentariosPerfilRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ComentariosPerfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ComentariosPerfilRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_ComentariosPerfilRowChanged(Me, New Tpv_ComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_ComentariosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_ComentariosPerfilRowChanging(Me, New Tpv_ComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_ComentariosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_ComentariosPerfilRowDeleted(Me, New Tpv_ComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_ComentariosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_ComentariosPerfilRowDeleting(Me, New Tpv_ComentariosPerfilRowChangeEvent(CType(e.Row,Tpv_ComentariosPerfilRow), e.Action))
        End Sub

        Public Sub RemoveTpv_ComentariosPerfilRow(ByVal row As Tpv_ComentariosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_ComentariosPerfilRow
        Inherits Global.System.Data.DataRow

        Private tableTpv_ComentariosPerfil As Tpv_ComentariosPerfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_ComentariosPerfil = CType(Me.Table,Tpv_ComentariosPerfilDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ComentariosPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Tpv_ComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ComentariosPerfil.PerfilColumn) = value
            End Set
        End Property

        Public Property Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ComentariosPerfil.GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo' in table 'Tpv_ComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ComentariosPerfil.GrupoColumn) = value
            End Set
        End Property

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ComentariosPerfil.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tpv_ComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ComentariosPerfil.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ComentariosPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tpv_ComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ComentariosPerfil.DescripcionColumn) = value
            End Set
        End Property

        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ComentariosPerfil.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'Tpv_ComentariosPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ComentariosPerfil.PosicionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTpv_ComentariosPerfil.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTpv_ComentariosPerfil.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tableTpv_ComentariosPerfil.PosicionColumn)
        End Function

        Public Sub SetPosicionNull()
            Me(Me.tableTpv_ComentariosPerfil.PosicionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Tpv_ComentariosPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ComentariosPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tpv_ComentariosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_ComentariosPerfilRow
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
