Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilListados: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilListados
    Inherits Global.System.Data.DataSet

    Private tablePerfil_Listados_Lineas As Perfil_Listados_LineasDataTable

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
    Public ReadOnly Property Perfil_Listados_Lineas() As Perfil_Listados_LineasDataTable
        Get
            Return Me.tablePerfil_Listados_Lineas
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
        Dim cln As DsPerfilListados = CType(MyBase.Clone,DsPerfilListados)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePerfil_Listados_Lineas = CType(MyBase.Tables("Perfil_Listados_Lineas"),Perfil_Listados_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_Listados_Lineas) Is Nothing) Then
                Me.tablePerfil_Listados_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilListados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilListados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePerfil_Listados_Lineas = New Perfil_Listados_LineasDataTable()
        MyBase.Tables.Add(Me.tablePerfil_Listados_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Perfil_Listados_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_Listados_LineasRowChangeEvent)

    Partial Public Class Perfil_Listados_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_Listados_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTitulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnID_Listado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_Listados_Lineas"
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

        Public ReadOnly Property TituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ID_ListadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Listado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_Listados_LineasRow
            Get
                Return CType(Me.Rows(index),Perfil_Listados_LineasRow)
            End Get
        End Property

        Public Event Perfil_Listados_LineasRowChanging As Perfil_Listados_LineasRowChangeEventHandler

        Public Event Perfil_Listados_LineasRowChanged As Perfil_Listados_LineasRowChangeEventHandler

        Public Event Perfil_Listados_LineasRowDeleting As Perfil_Listados_LineasRowChangeEventHandler

        Public Event Perfil_Listados_LineasRowDeleted As Perfil_Listados_LineasRowChangeEventHandler

        Public Overloads Sub AddPerfil_Listados_LineasRow(ByVal row As Perfil_Listados_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfil_Listados_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Titulo As String, ByVal Descripcion As String, ByVal ID_Listado As Decimal) As Perfil_Listados_LineasRow
            Dim rowPerfil_Listados_LineasRow As Perfil_Listados_LineasRow = CType(Me.NewRow,Perfil_Listados_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Titulo, Descripcion, ID_Listado}
            rowPerfil_Listados_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfil_Listados_LineasRow)
            Return rowPerfil_Listados_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Perfil_Listados_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Perfil_Listados_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_Listados_LineasDataTable = CType(MyBase.Clone,Perfil_Listados_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_Listados_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTitulo = MyBase.Columns("Titulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnID_Listado = MyBase.Columns("ID_Listado")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTitulo = New Global.System.Data.DataColumn("Titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnID_Listado = New Global.System.Data.DataColumn("ID_Listado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Listado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfil_Listados_LineasRow() As Perfil_Listados_LineasRow
            Return CType(Me.NewRow,Perfil_Listados_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_Listados_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_Listados_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfil_Listados_LineasRowChanged(Me, New Perfil_Listados_LineasRowChangeEvent(CType(e.Row,Perfil_Listados_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfil_Listados_LineasRowChanging(Me, New Perfil_Listados_LineasRowChangeEvent(CType(e.Row,Perfil_Listados_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfil_Listados_LineasRowDeleted(Me, New Perfil_Listados_LineasRowChangeEvent(CType(e.Row,Perfil_Listados_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_Listados_LineasRowDeleting(Me, New Perfil_Listados_LineasRowChangeEvent(CType(e.Row,Perfil_Listados_LineasRow), e.Action))
        End Sub

        Public Sub RemovePerfil_Listados_LineasRow(ByVal row As Perfil_Listados_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_Listados_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePerfil_Listados_Lineas As Perfil_Listados_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_Listados_Lineas = CType(Me.Table,Perfil_Listados_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Listados_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfil_Listados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Listados_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Listados_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Perfil_Listados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Listados_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Titulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Listados_Lineas.TituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titulo' in table 'Perfil_Listados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Listados_Lineas.TituloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_Listados_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Perfil_Listados_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_Listados_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_Listados_Lineas.DescripcionColumn)
        End Function
    End Class

    Public Class Perfil_Listados_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfil_Listados_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_Listados_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_Listados_LineasRow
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
