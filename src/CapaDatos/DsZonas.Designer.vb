Option Strict Off
Option Explicit On

' Typed DataSet DsZonas: home-delivery zones and their offer, in the designer's shape from the
' columns their callers read and write.

Partial Public Class DsZonas
    Inherits Global.System.Data.DataSet

    Private tableZonas As ZonasDataTable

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
    Public ReadOnly Property Zonas() As ZonasDataTable
        Get
            Return Me.tableZonas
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
        Dim cln As DsZonas = CType(MyBase.Clone,DsZonas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableZonas = CType(MyBase.Tables("Zonas"),ZonasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZonas) Is Nothing) Then
                Me.tableZonas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsZonas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsZonas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableZonas = New ZonasDataTable()
        MyBase.Tables.Add(Me.tableZonas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ZonasRowChangeEventHandler(ByVal sender As Object, ByVal e As ZonasRowChangeEvent)

    Partial Public Class ZonasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZonasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTipo_Oferta As Global.System.Data.DataColumn

        Private columnTipo_Precio_Oferta As Global.System.Data.DataColumn

        Private columnDto_Oferta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Zonas"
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

        Public ReadOnly Property Tipo_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta
            End Get
        End Property

        Public ReadOnly Property Dto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ZonasRow
            Get
                Return CType(Me.Rows(index),ZonasRow)
            End Get
        End Property

        Public Event ZonasRowChanging As ZonasRowChangeEventHandler

        Public Event ZonasRowChanged As ZonasRowChangeEventHandler

        Public Event ZonasRowDeleting As ZonasRowChangeEventHandler

        Public Event ZonasRowDeleted As ZonasRowChangeEventHandler

        Public Overloads Sub AddZonasRow(ByVal row As ZonasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddZonasRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Tipo_Oferta As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal) As ZonasRow
            Dim rowZonasRow As ZonasRow = CType(Me.NewRow,ZonasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Tipo_Oferta, Tipo_Precio_Oferta, Dto_Oferta}
            rowZonasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZonasRow)
            Return rowZonasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ZonasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ZonasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZonasDataTable = CType(MyBase.Clone,ZonasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZonasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipo_Oferta = MyBase.Columns("Tipo_Oferta")
            Me.columnTipo_Precio_Oferta = MyBase.Columns("Tipo_Precio_Oferta")
            Me.columnDto_Oferta = MyBase.Columns("Dto_Oferta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipo_Oferta = New Global.System.Data.DataColumn("Tipo_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta)
            Me.columnTipo_Precio_Oferta = New Global.System.Data.DataColumn("Tipo_Precio_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Oferta)
            Me.columnDto_Oferta = New Global.System.Data.DataColumn("Dto_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Oferta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewZonasRow() As ZonasRow
            Return CType(Me.NewRow,ZonasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZonasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZonasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ZonasRowChanged(Me, New ZonasRowChangeEvent(CType(e.Row,ZonasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ZonasRowChanging(Me, New ZonasRowChangeEvent(CType(e.Row,ZonasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ZonasRowDeleted(Me, New ZonasRowChangeEvent(CType(e.Row,ZonasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ZonasRowDeleting(Me, New ZonasRowChangeEvent(CType(e.Row,ZonasRow), e.Action))
        End Sub

        Public Sub RemoveZonasRow(ByVal row As ZonasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ZonasRow
        Inherits Global.System.Data.DataRow

        Private tableZonas As ZonasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZonas = CType(Me.Table,ZonasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZonas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Zonas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableZonas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Zonas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZonas.Tipo_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta' in table 'Zonas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas.Tipo_OfertaColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZonas.Tipo_Precio_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Oferta' in table 'Zonas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas.Tipo_Precio_OfertaColumn) = value
            End Set
        End Property

        Public Property Dto_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZonas.Dto_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Oferta' in table 'Zonas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas.Dto_OfertaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableZonas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableZonas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_OfertaNull() As Boolean
            Return Me.IsNull(Me.tableZonas.Tipo_OfertaColumn)
        End Function

        Public Sub SetTipo_OfertaNull()
            Me(Me.tableZonas.Tipo_OfertaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_Precio_OfertaNull() As Boolean
            Return Me.IsNull(Me.tableZonas.Tipo_Precio_OfertaColumn)
        End Function

        Public Sub SetTipo_Precio_OfertaNull()
            Me(Me.tableZonas.Tipo_Precio_OfertaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDto_OfertaNull() As Boolean
            Return Me.IsNull(Me.tableZonas.Dto_OfertaColumn)
        End Function

        Public Sub SetDto_OfertaNull()
            Me(Me.tableZonas.Dto_OfertaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ZonasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ZonasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ZonasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ZonasRow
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
