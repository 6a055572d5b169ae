Option Strict Off
Option Explicit On

' Typed DataSet DsComentariosAnulacionesAbonos, written in the designer's own shape;
' its tables and columns are those FormsBasicos's CommentAnnulmentsAbonosForm bind and read.

Partial Public Class DsComentariosAnulacionesAbonos
    Inherits Global.System.Data.DataSet

    Private tableComentarios_Abonos_Anulaciones As Comentarios_Abonos_AnulacionesDataTable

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
    Public ReadOnly Property Comentarios_Abonos_Anulaciones() As Comentarios_Abonos_AnulacionesDataTable
        Get
            Return Me.tableComentarios_Abonos_Anulaciones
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
        Dim cln As DsComentariosAnulacionesAbonos = CType(MyBase.Clone,DsComentariosAnulacionesAbonos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableComentarios_Abonos_Anulaciones = CType(MyBase.Tables("Comentarios_Abonos_Anulaciones"),Comentarios_Abonos_AnulacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentarios_Abonos_Anulaciones) Is Nothing) Then
                Me.tableComentarios_Abonos_Anulaciones.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsComentariosAnulacionesAbonos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsComentariosAnulacionesAbonos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableComentarios_Abonos_Anulaciones = New Comentarios_Abonos_AnulacionesDataTable()
        MyBase.Tables.Add(Me.tableComentarios_Abonos_Anulaciones)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Comentarios_Abonos_AnulacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Comentarios_Abonos_AnulacionesRowChangeEvent)

    Partial Public Class Comentarios_Abonos_AnulacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comentarios_Abonos_AnulacionesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTipo_Comentario As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comentarios_Abonos_Anulaciones"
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

        Public ReadOnly Property Tipo_ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comentario
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comentarios_Abonos_AnulacionesRow
            Get
                Return CType(Me.Rows(index),Comentarios_Abonos_AnulacionesRow)
            End Get
        End Property

        Public Event Comentarios_Abonos_AnulacionesRowChanging As Comentarios_Abonos_AnulacionesRowChangeEventHandler

        Public Event Comentarios_Abonos_AnulacionesRowChanged As Comentarios_Abonos_AnulacionesRowChangeEventHandler

        Public Event Comentarios_Abonos_AnulacionesRowDeleting As Comentarios_Abonos_AnulacionesRowChangeEventHandler

        Public Event Comentarios_Abonos_AnulacionesRowDeleted As Comentarios_Abonos_AnulacionesRowChangeEventHandler

        Public Overloads Sub AddComentarios_Abonos_AnulacionesRow(ByVal row As Comentarios_Abonos_AnulacionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComentarios_Abonos_AnulacionesRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Tipo_Comentario As Decimal) As Comentarios_Abonos_AnulacionesRow
            Dim rowComentarios_Abonos_AnulacionesRow As Comentarios_Abonos_AnulacionesRow = CType(Me.NewRow,Comentarios_Abonos_AnulacionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Tipo_Comentario}
            rowComentarios_Abonos_AnulacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentarios_Abonos_AnulacionesRow)
            Return rowComentarios_Abonos_AnulacionesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Comentarios_Abonos_AnulacionesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Comentarios_Abonos_AnulacionesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comentarios_Abonos_AnulacionesDataTable = CType(MyBase.Clone,Comentarios_Abonos_AnulacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comentarios_Abonos_AnulacionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipo_Comentario = MyBase.Columns("Tipo_Comentario")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipo_Comentario = New Global.System.Data.DataColumn("Tipo_Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comentario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewComentarios_Abonos_AnulacionesRow() As Comentarios_Abonos_AnulacionesRow
            Return CType(Me.NewRow,Comentarios_Abonos_AnulacionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comentarios_Abonos_AnulacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comentarios_Abonos_AnulacionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comentarios_Abonos_AnulacionesRowChanged(Me, New Comentarios_Abonos_AnulacionesRowChangeEvent(CType(e.Row,Comentarios_Abonos_AnulacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comentarios_Abonos_AnulacionesRowChanging(Me, New Comentarios_Abonos_AnulacionesRowChangeEvent(CType(e.Row,Comentarios_Abonos_AnulacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comentarios_Abonos_AnulacionesRowDeleted(Me, New Comentarios_Abonos_AnulacionesRowChangeEvent(CType(e.Row,Comentarios_Abonos_AnulacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comentarios_Abonos_AnulacionesRowDeleting(Me, New Comentarios_Abonos_AnulacionesRowChangeEvent(CType(e.Row,Comentarios_Abonos_AnulacionesRow), e.Action))
        End Sub

        Public Sub RemoveComentarios_Abonos_AnulacionesRow(ByVal row As Comentarios_Abonos_AnulacionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comentarios_Abonos_AnulacionesRow
        Inherits Global.System.Data.DataRow

        Private tableComentarios_Abonos_Anulaciones As Comentarios_Abonos_AnulacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentarios_Abonos_Anulaciones = CType(Me.Table,Comentarios_Abonos_AnulacionesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableComentarios_Abonos_Anulaciones.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableComentarios_Abonos_Anulaciones.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Abonos_Anulaciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comentarios_Abonos_Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Abonos_Anulaciones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Tipo_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComentarios_Abonos_Anulaciones.Tipo_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comentario' in table 'Comentarios_Abonos_Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentarios_Abonos_Anulaciones.Tipo_ComentarioColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Abonos_Anulaciones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComentarios_Abonos_Anulaciones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_ComentarioNull() As Boolean
            Return Me.IsNull(Me.tableComentarios_Abonos_Anulaciones.Tipo_ComentarioColumn)
        End Function

        Public Sub SetTipo_ComentarioNull()
            Me(Me.tableComentarios_Abonos_Anulaciones.Tipo_ComentarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Comentarios_Abonos_AnulacionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comentarios_Abonos_AnulacionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comentarios_Abonos_AnulacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comentarios_Abonos_AnulacionesRow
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
