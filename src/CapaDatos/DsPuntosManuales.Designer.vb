Option Strict Off
Option Explicit On

' Typed DataSet DsPuntosManuales (customers' manual points: Puntos_Manuales, and Puntos_ManualesSDO for
' home-delivery customers), which App's PuntosManualesForm and ManualPointsForm bind and CapaDatosProcesos's points
' import writes, and no file holds: written in the designer's shape from those callers' columns.

Partial Public Class DsPuntosManuales
    Inherits Global.System.Data.DataSet

    Private tablePuntos_Manuales As Puntos_ManualesDataTable

    Private tablePuntos_ManualesSDO As Puntos_ManualesSDODataTable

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
    Public ReadOnly Property Puntos_Manuales() As Puntos_ManualesDataTable
        Get
            Return Me.tablePuntos_Manuales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Puntos_ManualesSDO() As Puntos_ManualesSDODataTable
        Get
            Return Me.tablePuntos_ManualesSDO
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
        Dim cln As DsPuntosManuales = CType(MyBase.Clone,DsPuntosManuales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePuntos_Manuales = CType(MyBase.Tables("Puntos_Manuales"),Puntos_ManualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntos_Manuales) Is Nothing) Then
                Me.tablePuntos_Manuales.InitVars
            End If
        End If
        Me.tablePuntos_ManualesSDO = CType(MyBase.Tables("Puntos_ManualesSDO"),Puntos_ManualesSDODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntos_ManualesSDO) Is Nothing) Then
                Me.tablePuntos_ManualesSDO.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPuntosManuales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPuntosManuales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePuntos_Manuales = New Puntos_ManualesDataTable()
        MyBase.Tables.Add(Me.tablePuntos_Manuales)
        Me.tablePuntos_ManualesSDO = New Puntos_ManualesSDODataTable()
        MyBase.Tables.Add(Me.tablePuntos_ManualesSDO)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Puntos_ManualesRowChangeEventHandler(ByVal sender As Object, ByVal e As Puntos_ManualesRowChangeEvent)

    Public Delegate Sub Puntos_ManualesSDORowChangeEventHandler(ByVal sender As Object, ByVal e As Puntos_ManualesSDORowChangeEvent)

    Partial Public Class Puntos_ManualesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Puntos_ManualesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnMotivo As Global.System.Data.DataColumn

        Private columnPuntos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Puntos_Manuales"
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

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property MotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo
            End Get
        End Property

        Public ReadOnly Property PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Puntos_ManualesRow
            Get
                Return CType(Me.Rows(index),Puntos_ManualesRow)
            End Get
        End Property

        Public Event Puntos_ManualesRowChanging As Puntos_ManualesRowChangeEventHandler

        Public Event Puntos_ManualesRowChanged As Puntos_ManualesRowChangeEventHandler

        Public Event Puntos_ManualesRowDeleting As Puntos_ManualesRowChangeEventHandler

        Public Event Puntos_ManualesRowDeleted As Puntos_ManualesRowChangeEventHandler

        Public Overloads Sub AddPuntos_ManualesRow(ByVal row As Puntos_ManualesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPuntos_ManualesRow(ByVal Codigo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Fecha As Date, ByVal Motivo As String, ByVal Puntos As Decimal) As Puntos_ManualesRow
            Dim rowPuntos_ManualesRow As Puntos_ManualesRow = CType(Me.NewRow,Puntos_ManualesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Codigo_Cliente, Fecha, Motivo, Puntos}
            rowPuntos_ManualesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPuntos_ManualesRow)
            Return rowPuntos_ManualesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Puntos_ManualesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Puntos_ManualesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Puntos_ManualesDataTable = CType(MyBase.Clone,Puntos_ManualesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Puntos_ManualesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnMotivo = MyBase.Columns("Motivo")
            Me.columnPuntos = MyBase.Columns("Puntos")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            Me.columnPuntos = New Global.System.Data.DataColumn("Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPuntos_ManualesRow() As Puntos_ManualesRow
            Return CType(Me.NewRow,Puntos_ManualesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Puntos_ManualesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Puntos_ManualesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Puntos_ManualesRowChanged(Me, New Puntos_ManualesRowChangeEvent(CType(e.Row,Puntos_ManualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Puntos_ManualesRowChanging(Me, New Puntos_ManualesRowChangeEvent(CType(e.Row,Puntos_ManualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Puntos_ManualesRowDeleted(Me, New Puntos_ManualesRowChangeEvent(CType(e.Row,Puntos_ManualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Puntos_ManualesRowDeleting(Me, New Puntos_ManualesRowChangeEvent(CType(e.Row,Puntos_ManualesRow), e.Action))
        End Sub

        Public Sub RemovePuntos_ManualesRow(ByVal row As Puntos_ManualesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Puntos_ManualesRow
        Inherits Global.System.Data.DataRow

        Private tablePuntos_Manuales As Puntos_ManualesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePuntos_Manuales = CType(Me.Table,Puntos_ManualesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Manuales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Puntos_Manuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Manuales.CodigoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Manuales.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Puntos_Manuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Manuales.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Manuales.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Puntos_Manuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Manuales.FechaColumn) = value
            End Set
        End Property

        Public Property Motivo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Manuales.MotivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Puntos_Manuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Manuales.MotivoColumn) = value
            End Set
        End Property

        Public Property Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Manuales.PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos' in table 'Puntos_Manuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Manuales.PuntosColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Manuales.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tablePuntos_Manuales.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Manuales.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tablePuntos_Manuales.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Manuales.MotivoColumn)
        End Function

        Public Sub SetMotivoNull()
            Me(Me.tablePuntos_Manuales.MotivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuntosNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Manuales.PuntosColumn)
        End Function

        Public Sub SetPuntosNull()
            Me(Me.tablePuntos_Manuales.PuntosColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Puntos_ManualesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Puntos_ManualesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Puntos_ManualesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Puntos_ManualesRow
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

    Partial Public Class Puntos_ManualesSDODataTable
        Inherits Global.System.Data.TypedTableBase(Of Puntos_ManualesSDORow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnMotivo As Global.System.Data.DataColumn

        Private columnPuntos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Puntos_ManualesSDO"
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

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property MotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo
            End Get
        End Property

        Public ReadOnly Property PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Puntos_ManualesSDORow
            Get
                Return CType(Me.Rows(index),Puntos_ManualesSDORow)
            End Get
        End Property

        Public Event Puntos_ManualesSDORowChanging As Puntos_ManualesSDORowChangeEventHandler

        Public Event Puntos_ManualesSDORowChanged As Puntos_ManualesSDORowChangeEventHandler

        Public Event Puntos_ManualesSDORowDeleting As Puntos_ManualesSDORowChangeEventHandler

        Public Event Puntos_ManualesSDORowDeleted As Puntos_ManualesSDORowChangeEventHandler

        Public Overloads Sub AddPuntos_ManualesSDORow(ByVal row As Puntos_ManualesSDORow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPuntos_ManualesSDORow(ByVal Codigo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Fecha As Date, ByVal Motivo As String, ByVal Puntos As Decimal) As Puntos_ManualesSDORow
            Dim rowPuntos_ManualesSDORow As Puntos_ManualesSDORow = CType(Me.NewRow,Puntos_ManualesSDORow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Codigo_Cliente, Fecha, Motivo, Puntos}
            rowPuntos_ManualesSDORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPuntos_ManualesSDORow)
            Return rowPuntos_ManualesSDORow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Puntos_ManualesSDORow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Puntos_ManualesSDORow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Puntos_ManualesSDODataTable = CType(MyBase.Clone,Puntos_ManualesSDODataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Puntos_ManualesSDODataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnMotivo = MyBase.Columns("Motivo")
            Me.columnPuntos = MyBase.Columns("Puntos")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            Me.columnPuntos = New Global.System.Data.DataColumn("Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPuntos_ManualesSDORow() As Puntos_ManualesSDORow
            Return CType(Me.NewRow,Puntos_ManualesSDORow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Puntos_ManualesSDORow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Puntos_ManualesSDORow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Puntos_ManualesSDORowChanged(Me, New Puntos_ManualesSDORowChangeEvent(CType(e.Row,Puntos_ManualesSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Puntos_ManualesSDORowChanging(Me, New Puntos_ManualesSDORowChangeEvent(CType(e.Row,Puntos_ManualesSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Puntos_ManualesSDORowDeleted(Me, New Puntos_ManualesSDORowChangeEvent(CType(e.Row,Puntos_ManualesSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Puntos_ManualesSDORowDeleting(Me, New Puntos_ManualesSDORowChangeEvent(CType(e.Row,Puntos_ManualesSDORow), e.Action))
        End Sub

        Public Sub RemovePuntos_ManualesSDORow(ByVal row As Puntos_ManualesSDORow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Puntos_ManualesSDORow
        Inherits Global.System.Data.DataRow

        Private tablePuntos_ManualesSDO As Puntos_ManualesSDODataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePuntos_ManualesSDO = CType(Me.Table,Puntos_ManualesSDODataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_ManualesSDO.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Puntos_ManualesSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_ManualesSDO.CodigoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_ManualesSDO.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Puntos_ManualesSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_ManualesSDO.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_ManualesSDO.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Puntos_ManualesSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_ManualesSDO.FechaColumn) = value
            End Set
        End Property

        Public Property Motivo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_ManualesSDO.MotivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Puntos_ManualesSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_ManualesSDO.MotivoColumn) = value
            End Set
        End Property

        Public Property Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_ManualesSDO.PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos' in table 'Puntos_ManualesSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_ManualesSDO.PuntosColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_ManualesSDO.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tablePuntos_ManualesSDO.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_ManualesSDO.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tablePuntos_ManualesSDO.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_ManualesSDO.MotivoColumn)
        End Function

        Public Sub SetMotivoNull()
            Me(Me.tablePuntos_ManualesSDO.MotivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuntosNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_ManualesSDO.PuntosColumn)
        End Function

        Public Sub SetPuntosNull()
            Me(Me.tablePuntos_ManualesSDO.PuntosColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Puntos_ManualesSDORowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Puntos_ManualesSDORow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Puntos_ManualesSDORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Puntos_ManualesSDORow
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
