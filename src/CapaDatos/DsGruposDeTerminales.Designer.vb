Option Strict Off
Option Explicit On

' Typed DataSet DsGruposDeTerminales: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGruposDeTerminales
    Inherits Global.System.Data.DataSet

    Private tableGrupos_De_Terminales_Lineas As Grupos_De_Terminales_LineasDataTable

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
    Public ReadOnly Property Grupos_De_Terminales_Lineas() As Grupos_De_Terminales_LineasDataTable
        Get
            Return Me.tableGrupos_De_Terminales_Lineas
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
        Dim cln As DsGruposDeTerminales = CType(MyBase.Clone,DsGruposDeTerminales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGrupos_De_Terminales_Lineas = CType(MyBase.Tables("Grupos_De_Terminales_Lineas"),Grupos_De_Terminales_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrupos_De_Terminales_Lineas) Is Nothing) Then
                Me.tableGrupos_De_Terminales_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGruposDeTerminales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGruposDeTerminales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGrupos_De_Terminales_Lineas = New Grupos_De_Terminales_LineasDataTable()
        MyBase.Tables.Add(Me.tableGrupos_De_Terminales_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Grupos_De_Terminales_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Grupos_De_Terminales_LineasRowChangeEvent)

    Partial Public Class Grupos_De_Terminales_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Grupos_De_Terminales_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Grupos_De_Terminales_Lineas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Grupos_De_Terminales_LineasRow
            Get
                Return CType(Me.Rows(index),Grupos_De_Terminales_LineasRow)
            End Get
        End Property

        Public Event Grupos_De_Terminales_LineasRowChanging As Grupos_De_Terminales_LineasRowChangeEventHandler

        Public Event Grupos_De_Terminales_LineasRowChanged As Grupos_De_Terminales_LineasRowChangeEventHandler

        Public Event Grupos_De_Terminales_LineasRowDeleting As Grupos_De_Terminales_LineasRowChangeEventHandler

        Public Event Grupos_De_Terminales_LineasRowDeleted As Grupos_De_Terminales_LineasRowChangeEventHandler

        Public Overloads Sub AddGrupos_De_Terminales_LineasRow(ByVal row As Grupos_De_Terminales_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGrupos_De_Terminales_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Terminal As Decimal) As Grupos_De_Terminales_LineasRow
            Dim rowGrupos_De_Terminales_LineasRow As Grupos_De_Terminales_LineasRow = CType(Me.NewRow,Grupos_De_Terminales_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Terminal}
            rowGrupos_De_Terminales_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGrupos_De_Terminales_LineasRow)
            Return rowGrupos_De_Terminales_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Grupos_De_Terminales_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Grupos_De_Terminales_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Grupos_De_Terminales_LineasDataTable = CType(MyBase.Clone,Grupos_De_Terminales_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Grupos_De_Terminales_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewGrupos_De_Terminales_LineasRow() As Grupos_De_Terminales_LineasRow
            Return CType(Me.NewRow,Grupos_De_Terminales_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Grupos_De_Terminales_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Grupos_De_Terminales_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Grupos_De_Terminales_LineasRowChanged(Me, New Grupos_De_Terminales_LineasRowChangeEvent(CType(e.Row,Grupos_De_Terminales_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Grupos_De_Terminales_LineasRowChanging(Me, New Grupos_De_Terminales_LineasRowChangeEvent(CType(e.Row,Grupos_De_Terminales_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Grupos_De_Terminales_LineasRowDeleted(Me, New Grupos_De_Terminales_LineasRowChangeEvent(CType(e.Row,Grupos_De_Terminales_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Grupos_De_Terminales_LineasRowDeleting(Me, New Grupos_De_Terminales_LineasRowChangeEvent(CType(e.Row,Grupos_De_Terminales_LineasRow), e.Action))
        End Sub

        Public Sub RemoveGrupos_De_Terminales_LineasRow(ByVal row As Grupos_De_Terminales_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Grupos_De_Terminales_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableGrupos_De_Terminales_Lineas As Grupos_De_Terminales_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGrupos_De_Terminales_Lineas = CType(Me.Table,Grupos_De_Terminales_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupos_De_Terminales_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Grupos_De_Terminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupos_De_Terminales_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupos_De_Terminales_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Grupos_De_Terminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupos_De_Terminales_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGrupos_De_Terminales_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Grupos_De_Terminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGrupos_De_Terminales_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableGrupos_De_Terminales_Lineas.TerminalColumn)
        End Function
    End Class

    Public Class Grupos_De_Terminales_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Grupos_De_Terminales_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Grupos_De_Terminales_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Grupos_De_Terminales_LineasRow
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
