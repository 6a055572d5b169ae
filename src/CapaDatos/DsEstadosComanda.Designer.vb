Option Strict Off
Option Explicit On

' Typed DataSet DsEstadosComanda: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsEstadosComanda
    Inherits Global.System.Data.DataSet

    Private tableEstadoElementos As EstadoElementosDataTable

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
    Public ReadOnly Property EstadoElementos() As EstadoElementosDataTable
        Get
            Return Me.tableEstadoElementos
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
        Dim cln As DsEstadosComanda = CType(MyBase.Clone,DsEstadosComanda)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEstadoElementos = CType(MyBase.Tables("EstadoElementos"),EstadoElementosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstadoElementos) Is Nothing) Then
                Me.tableEstadoElementos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsEstadosComanda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEstadosComanda.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEstadoElementos = New EstadoElementosDataTable()
        MyBase.Tables.Add(Me.tableEstadoElementos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub EstadoElementosRowChangeEventHandler(ByVal sender As Object, ByVal e As EstadoElementosRowChangeEvent)

    Partial Public Class EstadoElementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstadoElementosRow)

        Private columnid As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodEstado As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNumComandaCocina As Global.System.Data.DataColumn

        Private columnNivel As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubLinea As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnNumReferencia As Global.System.Data.DataColumn

        Private columnTipoComanda As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "EstadoElementos"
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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property CodEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEstado
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property NumComandaCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumComandaCocina
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property NumReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumReferencia
            End Get
        End Property

        Public ReadOnly Property TipoComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoComanda
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As EstadoElementosRow
            Get
                Return CType(Me.Rows(index),EstadoElementosRow)
            End Get
        End Property

        Public Event EstadoElementosRowChanging As EstadoElementosRowChangeEventHandler

        Public Event EstadoElementosRowChanged As EstadoElementosRowChangeEventHandler

        Public Event EstadoElementosRowDeleting As EstadoElementosRowChangeEventHandler

        Public Event EstadoElementosRowDeleted As EstadoElementosRowChangeEventHandler

        Public Overloads Sub AddEstadoElementosRow(ByVal row As EstadoElementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddEstadoElementosRow(ByVal id As Global.System.Guid, ByVal Descripcion As String, ByVal CodEstado As Decimal, ByVal Terminal As Decimal, ByVal NumComandaCocina As Decimal, ByVal Nivel As Decimal, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Salon As Decimal, ByVal NumReferencia As Decimal, ByVal TipoComanda As Decimal) As EstadoElementosRow
            Dim rowEstadoElementosRow As EstadoElementosRow = CType(Me.NewRow,EstadoElementosRow)
            Dim columnValuesArray() As Object = New Object() {id, Descripcion, CodEstado, Terminal, NumComandaCocina, Nivel, Linea, SubLinea, Salon, NumReferencia, TipoComanda}
            rowEstadoElementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstadoElementosRow)
            Return rowEstadoElementosRow
        End Function

        Public Function FindByid(ByVal id As Global.System.Guid) As EstadoElementosRow
            Return CType(Me.Rows.Find(New Object() {id}),EstadoElementosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstadoElementosDataTable = CType(MyBase.Clone,EstadoElementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstadoElementosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodEstado = MyBase.Columns("CodEstado")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNumComandaCocina = MyBase.Columns("NumComandaCocina")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnNumReferencia = MyBase.Columns("NumReferencia")
            Me.columnTipoComanda = MyBase.Columns("TipoComanda")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodEstado = New Global.System.Data.DataColumn("CodEstado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEstado)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNumComandaCocina = New Global.System.Data.DataColumn("NumComandaCocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComandaCocina)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnNumReferencia = New Global.System.Data.DataColumn("NumReferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumReferencia)
            Me.columnTipoComanda = New Global.System.Data.DataColumn("TipoComanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComanda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
        End Sub

        Public Function NewEstadoElementosRow() As EstadoElementosRow
            Return CType(Me.NewRow,EstadoElementosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstadoElementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstadoElementosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EstadoElementosRowChanged(Me, New EstadoElementosRowChangeEvent(CType(e.Row,EstadoElementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EstadoElementosRowChanging(Me, New EstadoElementosRowChangeEvent(CType(e.Row,EstadoElementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EstadoElementosRowDeleted(Me, New EstadoElementosRowChangeEvent(CType(e.Row,EstadoElementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EstadoElementosRowDeleting(Me, New EstadoElementosRowChangeEvent(CType(e.Row,EstadoElementosRow), e.Action))
        End Sub

        Public Sub RemoveEstadoElementosRow(ByVal row As EstadoElementosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EstadoElementosRow
        Inherits Global.System.Data.DataRow

        Private tableEstadoElementos As EstadoElementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstadoElementos = CType(Me.Table,EstadoElementosDataTable)
        End Sub

        Public Property id() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.idColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.idColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.TerminalColumn) = value
            End Set
        End Property

        Public Property NumComandaCocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.NumComandaCocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumComandaCocina' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.NumComandaCocinaColumn) = value
            End Set
        End Property

        Public Property Nivel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.NivelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.NivelColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.LineaColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.SubLineaColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.SalonColumn) = value
            End Set
        End Property

        Public Property TipoComanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoElementos.TipoComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoComanda' in table 'EstadoElementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoElementos.TipoComandaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableEstadoElementos.DescripcionColumn)
        End Function

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableEstadoElementos.TerminalColumn)
        End Function
    End Class

    Public Class EstadoElementosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EstadoElementosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EstadoElementosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EstadoElementosRow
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
