Option Strict Off
Option Explicit On

' Typed DataSet DsTurnos: the shifts (Turnos) and the drawer each terminal opens in a shift
' (Turnos_CajonTerminales), written in the designer's shape from the columns their callers and
' FormsBasicos's shift form use.

Partial Public Class DsTurnos
    Inherits Global.System.Data.DataSet

    Private tableTurnos As TurnosDataTable

    Private tableTurnos_CajonTerminales As Turnos_CajonTerminalesDataTable

    Private relationFK_Turnos_CajonTerminales_Turnos As Global.System.Data.DataRelation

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
    Public ReadOnly Property Turnos() As TurnosDataTable
        Get
            Return Me.tableTurnos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Turnos_CajonTerminales() As Turnos_CajonTerminalesDataTable
        Get
            Return Me.tableTurnos_CajonTerminales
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
        Dim cln As DsTurnos = CType(MyBase.Clone,DsTurnos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTurnos = CType(MyBase.Tables("Turnos"),TurnosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTurnos) Is Nothing) Then
                Me.tableTurnos.InitVars
            End If
        End If
        Me.tableTurnos_CajonTerminales = CType(MyBase.Tables("Turnos_CajonTerminales"),Turnos_CajonTerminalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTurnos_CajonTerminales) Is Nothing) Then
                Me.tableTurnos_CajonTerminales.InitVars
            End If
        End If
        Me.relationFK_Turnos_CajonTerminales_Turnos = Me.Relations("FK_Turnos_CajonTerminales_Turnos")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTurnos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTurnos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTurnos = New TurnosDataTable()
        MyBase.Tables.Add(Me.tableTurnos)
        Me.tableTurnos_CajonTerminales = New Turnos_CajonTerminalesDataTable()
        MyBase.Tables.Add(Me.tableTurnos_CajonTerminales)
        Me.relationFK_Turnos_CajonTerminales_Turnos = New Global.System.Data.DataRelation("FK_Turnos_CajonTerminales_Turnos", New Global.System.Data.DataColumn() {Me.tableTurnos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTurnos_CajonTerminales.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Turnos_CajonTerminales_Turnos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub TurnosRowChangeEventHandler(ByVal sender As Object, ByVal e As TurnosRowChangeEvent)

    Public Delegate Sub Turnos_CajonTerminalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Turnos_CajonTerminalesRowChangeEvent)

    Partial Public Class TurnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of TurnosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Turnos"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TurnosRow
            Get
                Return CType(Me.Rows(index),TurnosRow)
            End Get
        End Property

        Public Event TurnosRowChanging As TurnosRowChangeEventHandler

        Public Event TurnosRowChanged As TurnosRowChangeEventHandler

        Public Event TurnosRowDeleting As TurnosRowChangeEventHandler

        Public Event TurnosRowDeleted As TurnosRowChangeEventHandler

        Public Overloads Sub AddTurnosRow(ByVal row As TurnosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTurnosRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As TurnosRow
            Dim rowTurnosRow As TurnosRow = CType(Me.NewRow,TurnosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowTurnosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTurnosRow)
            Return rowTurnosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As TurnosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TurnosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TurnosDataTable = CType(MyBase.Clone,TurnosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TurnosDataTable()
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

        Public Function NewTurnosRow() As TurnosRow
            Return CType(Me.NewRow,TurnosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TurnosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TurnosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TurnosRowChanged(Me, New TurnosRowChangeEvent(CType(e.Row,TurnosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TurnosRowChanging(Me, New TurnosRowChangeEvent(CType(e.Row,TurnosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TurnosRowDeleted(Me, New TurnosRowChangeEvent(CType(e.Row,TurnosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TurnosRowDeleting(Me, New TurnosRowChangeEvent(CType(e.Row,TurnosRow), e.Action))
        End Sub

        Public Sub RemoveTurnosRow(ByVal row As TurnosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TurnosRow
        Inherits Global.System.Data.DataRow

        Private tableTurnos As TurnosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTurnos = CType(Me.Table,TurnosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Turnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTurnos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Turnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTurnos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTurnos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TurnosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TurnosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TurnosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TurnosRow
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

    Partial Public Class Turnos_CajonTerminalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Turnos_CajonTerminalesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnImpresora_Cajon As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Turnos_CajonTerminales"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Impresora_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Cajon
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Turnos_CajonTerminalesRow
            Get
                Return CType(Me.Rows(index),Turnos_CajonTerminalesRow)
            End Get
        End Property

        Public Event Turnos_CajonTerminalesRowChanging As Turnos_CajonTerminalesRowChangeEventHandler

        Public Event Turnos_CajonTerminalesRowChanged As Turnos_CajonTerminalesRowChangeEventHandler

        Public Event Turnos_CajonTerminalesRowDeleting As Turnos_CajonTerminalesRowChangeEventHandler

        Public Event Turnos_CajonTerminalesRowDeleted As Turnos_CajonTerminalesRowChangeEventHandler

        Public Overloads Sub AddTurnos_CajonTerminalesRow(ByVal row As Turnos_CajonTerminalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTurnos_CajonTerminalesRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Terminal As Decimal, ByVal Impresora_Cajon As Decimal) As Turnos_CajonTerminalesRow
            Dim rowTurnos_CajonTerminalesRow As Turnos_CajonTerminalesRow = CType(Me.NewRow,Turnos_CajonTerminalesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Terminal, Impresora_Cajon}
            rowTurnos_CajonTerminalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTurnos_CajonTerminalesRow)
            Return rowTurnos_CajonTerminalesRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Turnos_CajonTerminalesRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Turnos_CajonTerminalesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Turnos_CajonTerminalesDataTable = CType(MyBase.Clone,Turnos_CajonTerminalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Turnos_CajonTerminalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnImpresora_Cajon = MyBase.Columns("Impresora_Cajon")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnImpresora_Cajon = New Global.System.Data.DataColumn("Impresora_Cajon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Cajon)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTurnos_CajonTerminalesRow() As Turnos_CajonTerminalesRow
            Return CType(Me.NewRow,Turnos_CajonTerminalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Turnos_CajonTerminalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Turnos_CajonTerminalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Turnos_CajonTerminalesRowChanged(Me, New Turnos_CajonTerminalesRowChangeEvent(CType(e.Row,Turnos_CajonTerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Turnos_CajonTerminalesRowChanging(Me, New Turnos_CajonTerminalesRowChangeEvent(CType(e.Row,Turnos_CajonTerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Turnos_CajonTerminalesRowDeleted(Me, New Turnos_CajonTerminalesRowChangeEvent(CType(e.Row,Turnos_CajonTerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Turnos_CajonTerminalesRowDeleting(Me, New Turnos_CajonTerminalesRowChangeEvent(CType(e.Row,Turnos_CajonTerminalesRow), e.Action))
        End Sub

        Public Sub RemoveTurnos_CajonTerminalesRow(ByVal row As Turnos_CajonTerminalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Turnos_CajonTerminalesRow
        Inherits Global.System.Data.DataRow

        Private tableTurnos_CajonTerminales As Turnos_CajonTerminalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTurnos_CajonTerminales = CType(Me.Table,Turnos_CajonTerminalesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnos_CajonTerminales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Turnos_CajonTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnos_CajonTerminales.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnos_CajonTerminales.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Turnos_CajonTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnos_CajonTerminales.LineaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnos_CajonTerminales.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Turnos_CajonTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnos_CajonTerminales.TerminalColumn) = value
            End Set
        End Property

        Public Property Impresora_Cajon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnos_CajonTerminales.Impresora_CajonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Cajon' in table 'Turnos_CajonTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnos_CajonTerminales.Impresora_CajonColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableTurnos_CajonTerminales.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableTurnos_CajonTerminales.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpresora_CajonNull() As Boolean
            Return Me.IsNull(Me.tableTurnos_CajonTerminales.Impresora_CajonColumn)
        End Function

        Public Sub SetImpresora_CajonNull()
            Me(Me.tableTurnos_CajonTerminales.Impresora_CajonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Turnos_CajonTerminalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Turnos_CajonTerminalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Turnos_CajonTerminalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Turnos_CajonTerminalesRow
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
