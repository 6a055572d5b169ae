Option Strict Off
Option Explicit On

' Typed DataSet DsDepartamentosTerminales: per terminal, the departments that are invoiced in
' another series or terminal, written in the designer's shape from the columns their callers and
' FormsBasicos's form use.

Partial Public Class DsDepartamentosTerminales
    Inherits Global.System.Data.DataSet

    Private tableDepartamentosTerminales_Cabecera As DepartamentosTerminales_CabeceraDataTable

    Private tableDepartamentosTerminales_Lineas As DepartamentosTerminales_LineasDataTable

    Private relationFK_DepartamentosTerminales_Lineas_DepartamentosTerminales_Cabecera As Global.System.Data.DataRelation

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
    Public ReadOnly Property DepartamentosTerminales_Cabecera() As DepartamentosTerminales_CabeceraDataTable
        Get
            Return Me.tableDepartamentosTerminales_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DepartamentosTerminales_Lineas() As DepartamentosTerminales_LineasDataTable
        Get
            Return Me.tableDepartamentosTerminales_Lineas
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
        Dim cln As DsDepartamentosTerminales = CType(MyBase.Clone,DsDepartamentosTerminales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDepartamentosTerminales_Cabecera = CType(MyBase.Tables("DepartamentosTerminales_Cabecera"),DepartamentosTerminales_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentosTerminales_Cabecera) Is Nothing) Then
                Me.tableDepartamentosTerminales_Cabecera.InitVars
            End If
        End If
        Me.tableDepartamentosTerminales_Lineas = CType(MyBase.Tables("DepartamentosTerminales_Lineas"),DepartamentosTerminales_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentosTerminales_Lineas) Is Nothing) Then
                Me.tableDepartamentosTerminales_Lineas.InitVars
            End If
        End If
        Me.relationFK_DepartamentosTerminales_Lineas_DepartamentosTerminales_Cabecera = Me.Relations("FK_DepartamentosTerminales_Lineas_DepartamentosTerminales_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDepartamentosTerminales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDepartamentosTerminales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDepartamentosTerminales_Cabecera = New DepartamentosTerminales_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableDepartamentosTerminales_Cabecera)
        Me.tableDepartamentosTerminales_Lineas = New DepartamentosTerminales_LineasDataTable()
        MyBase.Tables.Add(Me.tableDepartamentosTerminales_Lineas)
        Me.relationFK_DepartamentosTerminales_Lineas_DepartamentosTerminales_Cabecera = New Global.System.Data.DataRelation("FK_DepartamentosTerminales_Lineas_DepartamentosTerminales_Cabecera", New Global.System.Data.DataColumn() {Me.tableDepartamentosTerminales_Cabecera.TerminalColumn}, New Global.System.Data.DataColumn() {Me.tableDepartamentosTerminales_Lineas.TerminalColumn}, false)
        Me.Relations.Add(Me.relationFK_DepartamentosTerminales_Lineas_DepartamentosTerminales_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DepartamentosTerminales_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartamentosTerminales_CabeceraRowChangeEvent)

    Public Delegate Sub DepartamentosTerminales_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartamentosTerminales_LineasRowChangeEvent)

    Partial Public Class DepartamentosTerminales_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartamentosTerminales_CabeceraRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DepartamentosTerminales_Cabecera"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartamentosTerminales_CabeceraRow
            Get
                Return CType(Me.Rows(index),DepartamentosTerminales_CabeceraRow)
            End Get
        End Property

        Public Event DepartamentosTerminales_CabeceraRowChanging As DepartamentosTerminales_CabeceraRowChangeEventHandler

        Public Event DepartamentosTerminales_CabeceraRowChanged As DepartamentosTerminales_CabeceraRowChangeEventHandler

        Public Event DepartamentosTerminales_CabeceraRowDeleting As DepartamentosTerminales_CabeceraRowChangeEventHandler

        Public Event DepartamentosTerminales_CabeceraRowDeleted As DepartamentosTerminales_CabeceraRowChangeEventHandler

        Public Overloads Sub AddDepartamentosTerminales_CabeceraRow(ByVal row As DepartamentosTerminales_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentosTerminales_CabeceraRow(ByVal Terminal As Decimal) As DepartamentosTerminales_CabeceraRow
            Dim rowDepartamentosTerminales_CabeceraRow As DepartamentosTerminales_CabeceraRow = CType(Me.NewRow,DepartamentosTerminales_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Terminal}
            rowDepartamentosTerminales_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentosTerminales_CabeceraRow)
            Return rowDepartamentosTerminales_CabeceraRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As DepartamentosTerminales_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),DepartamentosTerminales_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartamentosTerminales_CabeceraDataTable = CType(MyBase.Clone,DepartamentosTerminales_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartamentosTerminales_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewDepartamentosTerminales_CabeceraRow() As DepartamentosTerminales_CabeceraRow
            Return CType(Me.NewRow,DepartamentosTerminales_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartamentosTerminales_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartamentosTerminales_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DepartamentosTerminales_CabeceraRowChanged(Me, New DepartamentosTerminales_CabeceraRowChangeEvent(CType(e.Row,DepartamentosTerminales_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DepartamentosTerminales_CabeceraRowChanging(Me, New DepartamentosTerminales_CabeceraRowChangeEvent(CType(e.Row,DepartamentosTerminales_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DepartamentosTerminales_CabeceraRowDeleted(Me, New DepartamentosTerminales_CabeceraRowChangeEvent(CType(e.Row,DepartamentosTerminales_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DepartamentosTerminales_CabeceraRowDeleting(Me, New DepartamentosTerminales_CabeceraRowChangeEvent(CType(e.Row,DepartamentosTerminales_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentosTerminales_CabeceraRow(ByVal row As DepartamentosTerminales_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DepartamentosTerminales_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentosTerminales_Cabecera As DepartamentosTerminales_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentosTerminales_Cabecera = CType(Me.Table,DepartamentosTerminales_CabeceraDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Cabecera.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DepartamentosTerminales_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Cabecera.TerminalColumn) = value
            End Set
        End Property
    End Class

    Public Class DepartamentosTerminales_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DepartamentosTerminales_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DepartamentosTerminales_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DepartamentosTerminales_CabeceraRow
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

    Partial Public Class DepartamentosTerminales_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartamentosTerminales_LineasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion_Departamento As Global.System.Data.DataColumn

        Private columnSerie_Destino As Global.System.Data.DataColumn

        Private columnTerminal_Destino As Global.System.Data.DataColumn

        Private columnNombre_Terminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DepartamentosTerminales_Lineas"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Descripcion_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Departamento
            End Get
        End Property

        Public ReadOnly Property Serie_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Destino
            End Get
        End Property

        Public ReadOnly Property Terminal_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Destino
            End Get
        End Property

        Public ReadOnly Property Nombre_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Terminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartamentosTerminales_LineasRow
            Get
                Return CType(Me.Rows(index),DepartamentosTerminales_LineasRow)
            End Get
        End Property

        Public Event DepartamentosTerminales_LineasRowChanging As DepartamentosTerminales_LineasRowChangeEventHandler

        Public Event DepartamentosTerminales_LineasRowChanged As DepartamentosTerminales_LineasRowChangeEventHandler

        Public Event DepartamentosTerminales_LineasRowDeleting As DepartamentosTerminales_LineasRowChangeEventHandler

        Public Event DepartamentosTerminales_LineasRowDeleted As DepartamentosTerminales_LineasRowChangeEventHandler

        Public Overloads Sub AddDepartamentosTerminales_LineasRow(ByVal row As DepartamentosTerminales_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentosTerminales_LineasRow(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Departamento As Decimal, ByVal Descripcion_Departamento As String, ByVal Serie_Destino As String, ByVal Terminal_Destino As Decimal, ByVal Nombre_Terminal As String) As DepartamentosTerminales_LineasRow
            Dim rowDepartamentosTerminales_LineasRow As DepartamentosTerminales_LineasRow = CType(Me.NewRow,DepartamentosTerminales_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Linea, Departamento, Descripcion_Departamento, Serie_Destino, Terminal_Destino, Nombre_Terminal}
            rowDepartamentosTerminales_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentosTerminales_LineasRow)
            Return rowDepartamentosTerminales_LineasRow
        End Function

        Public Function FindByTerminalLinea(ByVal Terminal As Decimal, ByVal Linea As Decimal) As DepartamentosTerminales_LineasRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Linea}),DepartamentosTerminales_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartamentosTerminales_LineasDataTable = CType(MyBase.Clone,DepartamentosTerminales_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartamentosTerminales_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDescripcion_Departamento = MyBase.Columns("Descripcion_Departamento")
            Me.columnSerie_Destino = MyBase.Columns("Serie_Destino")
            Me.columnTerminal_Destino = MyBase.Columns("Terminal_Destino")
            Me.columnNombre_Terminal = MyBase.Columns("Nombre_Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDescripcion_Departamento = New Global.System.Data.DataColumn("Descripcion_Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Departamento)
            Me.columnSerie_Destino = New Global.System.Data.DataColumn("Serie_Destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Destino)
            Me.columnTerminal_Destino = New Global.System.Data.DataColumn("Terminal_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Destino)
            Me.columnNombre_Terminal = New Global.System.Data.DataColumn("Nombre_Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Terminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnLinea}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewDepartamentosTerminales_LineasRow() As DepartamentosTerminales_LineasRow
            Return CType(Me.NewRow,DepartamentosTerminales_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartamentosTerminales_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartamentosTerminales_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DepartamentosTerminales_LineasRowChanged(Me, New DepartamentosTerminales_LineasRowChangeEvent(CType(e.Row,DepartamentosTerminales_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DepartamentosTerminales_LineasRowChanging(Me, New DepartamentosTerminales_LineasRowChangeEvent(CType(e.Row,DepartamentosTerminales_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DepartamentosTerminales_LineasRowDeleted(Me, New DepartamentosTerminales_LineasRowChangeEvent(CType(e.Row,DepartamentosTerminales_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DepartamentosTerminales_LineasRowDeleting(Me, New DepartamentosTerminales_LineasRowChangeEvent(CType(e.Row,DepartamentosTerminales_LineasRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentosTerminales_LineasRow(ByVal row As DepartamentosTerminales_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DepartamentosTerminales_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentosTerminales_Lineas As DepartamentosTerminales_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentosTerminales_Lineas = CType(Me.Table,DepartamentosTerminales_LineasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.Descripcion_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Departamento' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.Descripcion_DepartamentoColumn) = value
            End Set
        End Property

        Public Property Serie_Destino() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.Serie_DestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Destino' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.Serie_DestinoColumn) = value
            End Set
        End Property

        Public Property Terminal_Destino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.Terminal_DestinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Destino' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.Terminal_DestinoColumn) = value
            End Set
        End Property

        Public Property Nombre_Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosTerminales_Lineas.Nombre_TerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Terminal' in table 'DepartamentosTerminales_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosTerminales_Lineas.Nombre_TerminalColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosTerminales_Lineas.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDepartamentosTerminales_Lineas.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_DepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosTerminales_Lineas.Descripcion_DepartamentoColumn)
        End Function

        Public Sub SetDescripcion_DepartamentoNull()
            Me(Me.tableDepartamentosTerminales_Lineas.Descripcion_DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerie_DestinoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosTerminales_Lineas.Serie_DestinoColumn)
        End Function

        Public Sub SetSerie_DestinoNull()
            Me(Me.tableDepartamentosTerminales_Lineas.Serie_DestinoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminal_DestinoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosTerminales_Lineas.Terminal_DestinoColumn)
        End Function

        Public Sub SetTerminal_DestinoNull()
            Me(Me.tableDepartamentosTerminales_Lineas.Terminal_DestinoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_TerminalNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosTerminales_Lineas.Nombre_TerminalColumn)
        End Function

        Public Sub SetNombre_TerminalNull()
            Me(Me.tableDepartamentosTerminales_Lineas.Nombre_TerminalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DepartamentosTerminales_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DepartamentosTerminales_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DepartamentosTerminales_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DepartamentosTerminales_LineasRow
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
