Option Strict Off
Option Explicit On

' Typed DataSet DsChequesRegalo: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsChequesRegalo
    Inherits Global.System.Data.DataSet

    Private tableChequesRegalo As ChequesRegaloDataTable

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
    Public ReadOnly Property ChequesRegalo() As ChequesRegaloDataTable
        Get
            Return Me.tableChequesRegalo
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
        Dim cln As DsChequesRegalo = CType(MyBase.Clone,DsChequesRegalo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableChequesRegalo = CType(MyBase.Tables("ChequesRegalo"),ChequesRegaloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChequesRegalo) Is Nothing) Then
                Me.tableChequesRegalo.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsChequesRegalo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsChequesRegalo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChequesRegalo = New ChequesRegaloDataTable()
        MyBase.Tables.Add(Me.tableChequesRegalo)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ChequesRegaloRowChangeEventHandler(ByVal sender As Object, ByVal e As ChequesRegaloRowChangeEvent)

    Partial Public Class ChequesRegaloDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChequesRegaloRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnComentario As Global.System.Data.DataColumn

        Private columnGastado As Global.System.Data.DataColumn

        Private columnFecha_Gastado As Global.System.Data.DataColumn

        Private columnDocGastado_Serie As Global.System.Data.DataColumn

        Private columnDocGastado_Tipo As Global.System.Data.DataColumn

        Private columnDocGastado_Numero As Global.System.Data.DataColumn

        Private columnDocGastado_Terminal As Global.System.Data.DataColumn

        Private columnDocGastado_Fecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChequesRegalo"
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario
            End Get
        End Property

        Public ReadOnly Property GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastado
            End Get
        End Property

        Public ReadOnly Property Fecha_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Gastado
            End Get
        End Property

        Public ReadOnly Property DocGastado_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocGastado_Serie
            End Get
        End Property

        Public ReadOnly Property DocGastado_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocGastado_Tipo
            End Get
        End Property

        Public ReadOnly Property DocGastado_NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocGastado_Numero
            End Get
        End Property

        Public ReadOnly Property DocGastado_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocGastado_Terminal
            End Get
        End Property

        Public ReadOnly Property DocGastado_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocGastado_Fecha
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChequesRegaloRow
            Get
                Return CType(Me.Rows(index),ChequesRegaloRow)
            End Get
        End Property

        Public Event ChequesRegaloRowChanging As ChequesRegaloRowChangeEventHandler

        Public Event ChequesRegaloRowChanged As ChequesRegaloRowChangeEventHandler

        Public Event ChequesRegaloRowDeleting As ChequesRegaloRowChangeEventHandler

        Public Event ChequesRegaloRowDeleted As ChequesRegaloRowChangeEventHandler

        Public Overloads Sub AddChequesRegaloRow(ByVal row As ChequesRegaloRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddChequesRegaloRow(ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Comentario As String, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal DocGastado_Serie As String, ByVal DocGastado_Tipo As Decimal, ByVal DocGastado_Numero As Decimal, ByVal DocGastado_Terminal As Decimal, ByVal DocGastado_Fecha As Date) As ChequesRegaloRow
            Dim rowChequesRegaloRow As ChequesRegaloRow = CType(Me.NewRow,ChequesRegaloRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Terminal, Fecha, Importe, Comentario, Gastado, Fecha_Gastado, DocGastado_Serie, DocGastado_Tipo, DocGastado_Numero, DocGastado_Terminal, DocGastado_Fecha}
            rowChequesRegaloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChequesRegaloRow)
            Return rowChequesRegaloRow
        End Function

        Public Function FindByNumero(ByVal Numero As Decimal) As ChequesRegaloRow
            Return CType(Me.Rows.Find(New Object() {Numero}),ChequesRegaloRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChequesRegaloDataTable = CType(MyBase.Clone,ChequesRegaloDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChequesRegaloDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnComentario = MyBase.Columns("Comentario")
            Me.columnGastado = MyBase.Columns("Gastado")
            Me.columnFecha_Gastado = MyBase.Columns("Fecha_Gastado")
            Me.columnDocGastado_Serie = MyBase.Columns("DocGastado_Serie")
            Me.columnDocGastado_Tipo = MyBase.Columns("DocGastado_Tipo")
            Me.columnDocGastado_Numero = MyBase.Columns("DocGastado_Numero")
            Me.columnDocGastado_Terminal = MyBase.Columns("DocGastado_Terminal")
            Me.columnDocGastado_Fecha = MyBase.Columns("DocGastado_Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnComentario = New Global.System.Data.DataColumn("Comentario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario)
            Me.columnGastado = New Global.System.Data.DataColumn("Gastado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastado)
            Me.columnFecha_Gastado = New Global.System.Data.DataColumn("Fecha_Gastado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Gastado)
            Me.columnDocGastado_Serie = New Global.System.Data.DataColumn("DocGastado_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocGastado_Serie)
            Me.columnDocGastado_Tipo = New Global.System.Data.DataColumn("DocGastado_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocGastado_Tipo)
            Me.columnDocGastado_Numero = New Global.System.Data.DataColumn("DocGastado_Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocGastado_Numero)
            Me.columnDocGastado_Terminal = New Global.System.Data.DataColumn("DocGastado_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocGastado_Terminal)
            Me.columnDocGastado_Fecha = New Global.System.Data.DataColumn("DocGastado_Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocGastado_Fecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewChequesRegaloRow() As ChequesRegaloRow
            Return CType(Me.NewRow,ChequesRegaloRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChequesRegaloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChequesRegaloRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ChequesRegaloRowChanged(Me, New ChequesRegaloRowChangeEvent(CType(e.Row,ChequesRegaloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ChequesRegaloRowChanging(Me, New ChequesRegaloRowChangeEvent(CType(e.Row,ChequesRegaloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ChequesRegaloRowDeleted(Me, New ChequesRegaloRowChangeEvent(CType(e.Row,ChequesRegaloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ChequesRegaloRowDeleting(Me, New ChequesRegaloRowChangeEvent(CType(e.Row,ChequesRegaloRow), e.Action))
        End Sub

        Public Sub RemoveChequesRegaloRow(ByVal row As ChequesRegaloRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ChequesRegaloRow
        Inherits Global.System.Data.DataRow

        Private tableChequesRegalo As ChequesRegaloDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChequesRegalo = CType(Me.Table,ChequesRegaloDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChequesRegalo.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ChequesRegalo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChequesRegalo.NumeroColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChequesRegalo.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ChequesRegalo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChequesRegalo.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChequesRegalo.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ChequesRegalo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChequesRegalo.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChequesRegalo.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'ChequesRegalo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChequesRegalo.ImporteColumn) = value
            End Set
        End Property

        Public Property Comentario() As String
            Get
                Try 
                    Return CType(Me(Me.tableChequesRegalo.ComentarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario' in table 'ChequesRegalo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChequesRegalo.ComentarioColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableChequesRegalo.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableChequesRegalo.FechaColumn)
        End Function
    End Class

    Public Class ChequesRegaloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ChequesRegaloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ChequesRegaloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ChequesRegaloRow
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
