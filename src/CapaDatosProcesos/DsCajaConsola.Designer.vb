Option Strict Off
Option Explicit On

' Typed DataSet DsCajaConsola: the cash console's terminals and the terminals each one closes
' (CajaConsola / CajaConsolaLineas), in the designer's shape from the console grid's bands.

Partial Public Class DsCajaConsola
    Inherits Global.System.Data.DataSet

    Private tableCajaConsola As CajaConsolaDataTable

    Private tableCajaConsolaLineas As CajaConsolaLineasDataTable

    Private relationCajaConsola_CajaConsolaLineas As Global.System.Data.DataRelation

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
    Public ReadOnly Property CajaConsola() As CajaConsolaDataTable
        Get
            Return Me.tableCajaConsola
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CajaConsolaLineas() As CajaConsolaLineasDataTable
        Get
            Return Me.tableCajaConsolaLineas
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
        Dim cln As DsCajaConsola = CType(MyBase.Clone,DsCajaConsola)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCajaConsola = CType(MyBase.Tables("CajaConsola"),CajaConsolaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCajaConsola) Is Nothing) Then
                Me.tableCajaConsola.InitVars
            End If
        End If
        Me.tableCajaConsolaLineas = CType(MyBase.Tables("CajaConsolaLineas"),CajaConsolaLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCajaConsolaLineas) Is Nothing) Then
                Me.tableCajaConsolaLineas.InitVars
            End If
        End If
        Me.relationCajaConsola_CajaConsolaLineas = Me.Relations("CajaConsola_CajaConsolaLineas")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCajaConsola"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCajaConsola.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCajaConsola = New CajaConsolaDataTable()
        MyBase.Tables.Add(Me.tableCajaConsola)
        Me.tableCajaConsolaLineas = New CajaConsolaLineasDataTable()
        MyBase.Tables.Add(Me.tableCajaConsolaLineas)
        Me.relationCajaConsola_CajaConsolaLineas = New Global.System.Data.DataRelation("CajaConsola_CajaConsolaLineas", New Global.System.Data.DataColumn() {Me.tableCajaConsola.TerminalColumn}, New Global.System.Data.DataColumn() {Me.tableCajaConsolaLineas.TerminalPadreColumn}, false)
        Me.Relations.Add(Me.relationCajaConsola_CajaConsolaLineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub CajaConsolaRowChangeEventHandler(ByVal sender As Object, ByVal e As CajaConsolaRowChangeEvent)

    Public Delegate Sub CajaConsolaLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As CajaConsolaLineasRowChangeEvent)

    Partial Public Class CajaConsolaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CajaConsolaRow)

        Private columnBloqueado As Global.System.Data.DataColumn

        Private columnAccion As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTurno_Activo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCerrarTurno As Global.System.Data.DataColumn

        Private columnCerrarCaja As Global.System.Data.DataColumn

        Private columnTerminalMasterCaja As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CajaConsola"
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

        Public ReadOnly Property BloqueadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueado
            End Get
        End Property

        Public ReadOnly Property AccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Turno_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno_Activo
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property CerrarTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarTurno
            End Get
        End Property

        Public ReadOnly Property CerrarCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarCaja
            End Get
        End Property

        Public ReadOnly Property TerminalMasterCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalMasterCaja
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CajaConsolaRow
            Get
                Return CType(Me.Rows(index),CajaConsolaRow)
            End Get
        End Property

        Public Event CajaConsolaRowChanging As CajaConsolaRowChangeEventHandler

        Public Event CajaConsolaRowChanged As CajaConsolaRowChangeEventHandler

        Public Event CajaConsolaRowDeleting As CajaConsolaRowChangeEventHandler

        Public Event CajaConsolaRowDeleted As CajaConsolaRowChangeEventHandler

        Public Overloads Sub AddCajaConsolaRow(ByVal row As CajaConsolaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCajaConsolaRow(ByVal Bloqueado As Boolean, ByVal Accion As String, ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Turno_Activo As Decimal, ByVal Fecha As Date, ByVal CerrarTurno As Boolean, ByVal CerrarCaja As Boolean, ByVal TerminalMasterCaja As Decimal) As CajaConsolaRow
            Dim rowCajaConsolaRow As CajaConsolaRow = CType(Me.NewRow,CajaConsolaRow)
            Dim columnValuesArray() As Object = New Object() {Bloqueado, Accion, Terminal, Descripcion, Turno_Activo, Fecha, CerrarTurno, CerrarCaja, TerminalMasterCaja}
            rowCajaConsolaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCajaConsolaRow)
            Return rowCajaConsolaRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As CajaConsolaRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),CajaConsolaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CajaConsolaDataTable = CType(MyBase.Clone,CajaConsolaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CajaConsolaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBloqueado = MyBase.Columns("Bloqueado")
            Me.columnAccion = MyBase.Columns("Accion")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTurno_Activo = MyBase.Columns("Turno_Activo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCerrarTurno = MyBase.Columns("CerrarTurno")
            Me.columnCerrarCaja = MyBase.Columns("CerrarCaja")
            Me.columnTerminalMasterCaja = MyBase.Columns("TerminalMasterCaja")
        End Sub

        Private Sub InitClass()
            Me.columnBloqueado = New Global.System.Data.DataColumn("Bloqueado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueado)
            Me.columnAccion = New Global.System.Data.DataColumn("Accion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTurno_Activo = New Global.System.Data.DataColumn("Turno_Activo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno_Activo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCerrarTurno = New Global.System.Data.DataColumn("CerrarTurno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarTurno)
            Me.columnCerrarCaja = New Global.System.Data.DataColumn("CerrarCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarCaja)
            Me.columnTerminalMasterCaja = New Global.System.Data.DataColumn("TerminalMasterCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalMasterCaja)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewCajaConsolaRow() As CajaConsolaRow
            Return CType(Me.NewRow,CajaConsolaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CajaConsolaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CajaConsolaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CajaConsolaRowChanged(Me, New CajaConsolaRowChangeEvent(CType(e.Row,CajaConsolaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CajaConsolaRowChanging(Me, New CajaConsolaRowChangeEvent(CType(e.Row,CajaConsolaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CajaConsolaRowDeleted(Me, New CajaConsolaRowChangeEvent(CType(e.Row,CajaConsolaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CajaConsolaRowDeleting(Me, New CajaConsolaRowChangeEvent(CType(e.Row,CajaConsolaRow), e.Action))
        End Sub

        Public Sub RemoveCajaConsolaRow(ByVal row As CajaConsolaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CajaConsolaRow
        Inherits Global.System.Data.DataRow

        Private tableCajaConsola As CajaConsolaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCajaConsola = CType(Me.Table,CajaConsolaDataTable)
        End Sub

        Public Property Bloqueado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.BloqueadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloqueado' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.BloqueadoColumn) = value
            End Set
        End Property

        Public Property Accion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.AccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.AccionColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.DescripcionColumn) = value
            End Set
        End Property

        Public Property Turno_Activo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.Turno_ActivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno_Activo' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.Turno_ActivoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.FechaColumn) = value
            End Set
        End Property

        Public Property CerrarTurno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.CerrarTurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarTurno' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.CerrarTurnoColumn) = value
            End Set
        End Property

        Public Property CerrarCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.CerrarCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarCaja' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.CerrarCajaColumn) = value
            End Set
        End Property

        Public Property TerminalMasterCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsola.TerminalMasterCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalMasterCaja' in table 'CajaConsola' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsola.TerminalMasterCajaColumn) = value
            End Set
        End Property

        Public Function IsBloqueadoNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.BloqueadoColumn)
        End Function

        Public Sub SetBloqueadoNull()
            Me(Me.tableCajaConsola.BloqueadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAccionNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.AccionColumn)
        End Function

        Public Sub SetAccionNull()
            Me(Me.tableCajaConsola.AccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableCajaConsola.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTurno_ActivoNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.Turno_ActivoColumn)
        End Function

        Public Sub SetTurno_ActivoNull()
            Me(Me.tableCajaConsola.Turno_ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableCajaConsola.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCerrarTurnoNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.CerrarTurnoColumn)
        End Function

        Public Sub SetCerrarTurnoNull()
            Me(Me.tableCajaConsola.CerrarTurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCerrarCajaNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.CerrarCajaColumn)
        End Function

        Public Sub SetCerrarCajaNull()
            Me(Me.tableCajaConsola.CerrarCajaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalMasterCajaNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsola.TerminalMasterCajaColumn)
        End Function

        Public Sub SetTerminalMasterCajaNull()
            Me(Me.tableCajaConsola.TerminalMasterCajaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class CajaConsolaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CajaConsolaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CajaConsolaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CajaConsolaRow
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

    Partial Public Class CajaConsolaLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CajaConsolaLineasRow)

        Private columnBloqueado As Global.System.Data.DataColumn

        Private columnAccion As Global.System.Data.DataColumn

        Private columnTerminalPadre As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTurno_Activo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCerrarTurno As Global.System.Data.DataColumn

        Private columnCerrarCaja As Global.System.Data.DataColumn

        Private columnTerminalAsociado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CajaConsolaLineas"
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

        Public ReadOnly Property BloqueadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueado
            End Get
        End Property

        Public ReadOnly Property AccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccion
            End Get
        End Property

        Public ReadOnly Property TerminalPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalPadre
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Turno_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno_Activo
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property CerrarTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarTurno
            End Get
        End Property

        Public ReadOnly Property CerrarCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarCaja
            End Get
        End Property

        Public ReadOnly Property TerminalAsociadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalAsociado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CajaConsolaLineasRow
            Get
                Return CType(Me.Rows(index),CajaConsolaLineasRow)
            End Get
        End Property

        Public Event CajaConsolaLineasRowChanging As CajaConsolaLineasRowChangeEventHandler

        Public Event CajaConsolaLineasRowChanged As CajaConsolaLineasRowChangeEventHandler

        Public Event CajaConsolaLineasRowDeleting As CajaConsolaLineasRowChangeEventHandler

        Public Event CajaConsolaLineasRowDeleted As CajaConsolaLineasRowChangeEventHandler

        Public Overloads Sub AddCajaConsolaLineasRow(ByVal row As CajaConsolaLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCajaConsolaLineasRow(ByVal Bloqueado As Boolean, ByVal Accion As String, ByVal TerminalPadre As Decimal, ByVal Descripcion As String, ByVal Turno_Activo As Decimal, ByVal Fecha As Date, ByVal CerrarTurno As Boolean, ByVal CerrarCaja As Boolean, ByVal TerminalAsociado As Decimal) As CajaConsolaLineasRow
            Dim rowCajaConsolaLineasRow As CajaConsolaLineasRow = CType(Me.NewRow,CajaConsolaLineasRow)
            Dim columnValuesArray() As Object = New Object() {Bloqueado, Accion, TerminalPadre, Descripcion, Turno_Activo, Fecha, CerrarTurno, CerrarCaja, TerminalAsociado}
            rowCajaConsolaLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCajaConsolaLineasRow)
            Return rowCajaConsolaLineasRow
        End Function

        Public Function FindByTerminalPadreTerminalAsociado(ByVal TerminalPadre As Decimal, ByVal TerminalAsociado As Decimal) As CajaConsolaLineasRow
            Return CType(Me.Rows.Find(New Object() {TerminalPadre, TerminalAsociado}),CajaConsolaLineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CajaConsolaLineasDataTable = CType(MyBase.Clone,CajaConsolaLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CajaConsolaLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBloqueado = MyBase.Columns("Bloqueado")
            Me.columnAccion = MyBase.Columns("Accion")
            Me.columnTerminalPadre = MyBase.Columns("TerminalPadre")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTurno_Activo = MyBase.Columns("Turno_Activo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCerrarTurno = MyBase.Columns("CerrarTurno")
            Me.columnCerrarCaja = MyBase.Columns("CerrarCaja")
            Me.columnTerminalAsociado = MyBase.Columns("TerminalAsociado")
        End Sub

        Private Sub InitClass()
            Me.columnBloqueado = New Global.System.Data.DataColumn("Bloqueado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueado)
            Me.columnAccion = New Global.System.Data.DataColumn("Accion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion)
            Me.columnTerminalPadre = New Global.System.Data.DataColumn("TerminalPadre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalPadre)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTurno_Activo = New Global.System.Data.DataColumn("Turno_Activo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno_Activo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCerrarTurno = New Global.System.Data.DataColumn("CerrarTurno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarTurno)
            Me.columnCerrarCaja = New Global.System.Data.DataColumn("CerrarCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarCaja)
            Me.columnTerminalAsociado = New Global.System.Data.DataColumn("TerminalAsociado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalAsociado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminalPadre, Me.columnTerminalAsociado}, true))
            Me.columnTerminalPadre.AllowDBNull = false
            Me.columnTerminalAsociado.AllowDBNull = false
        End Sub

        Public Function NewCajaConsolaLineasRow() As CajaConsolaLineasRow
            Return CType(Me.NewRow,CajaConsolaLineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CajaConsolaLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CajaConsolaLineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CajaConsolaLineasRowChanged(Me, New CajaConsolaLineasRowChangeEvent(CType(e.Row,CajaConsolaLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CajaConsolaLineasRowChanging(Me, New CajaConsolaLineasRowChangeEvent(CType(e.Row,CajaConsolaLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CajaConsolaLineasRowDeleted(Me, New CajaConsolaLineasRowChangeEvent(CType(e.Row,CajaConsolaLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CajaConsolaLineasRowDeleting(Me, New CajaConsolaLineasRowChangeEvent(CType(e.Row,CajaConsolaLineasRow), e.Action))
        End Sub

        Public Sub RemoveCajaConsolaLineasRow(ByVal row As CajaConsolaLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CajaConsolaLineasRow
        Inherits Global.System.Data.DataRow

        Private tableCajaConsolaLineas As CajaConsolaLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCajaConsolaLineas = CType(Me.Table,CajaConsolaLineasDataTable)
        End Sub

        Public Property Bloqueado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.BloqueadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloqueado' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.BloqueadoColumn) = value
            End Set
        End Property

        Public Property Accion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.AccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accion' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.AccionColumn) = value
            End Set
        End Property

        Public Property TerminalPadre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.TerminalPadreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalPadre' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.TerminalPadreColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Turno_Activo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.Turno_ActivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno_Activo' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.Turno_ActivoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.FechaColumn) = value
            End Set
        End Property

        Public Property CerrarTurno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.CerrarTurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarTurno' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.CerrarTurnoColumn) = value
            End Set
        End Property

        Public Property CerrarCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.CerrarCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarCaja' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.CerrarCajaColumn) = value
            End Set
        End Property

        Public Property TerminalAsociado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCajaConsolaLineas.TerminalAsociadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalAsociado' in table 'CajaConsolaLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCajaConsolaLineas.TerminalAsociadoColumn) = value
            End Set
        End Property

        Public Function IsBloqueadoNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.BloqueadoColumn)
        End Function

        Public Sub SetBloqueadoNull()
            Me(Me.tableCajaConsolaLineas.BloqueadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAccionNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.AccionColumn)
        End Function

        Public Sub SetAccionNull()
            Me(Me.tableCajaConsolaLineas.AccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableCajaConsolaLineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTurno_ActivoNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.Turno_ActivoColumn)
        End Function

        Public Sub SetTurno_ActivoNull()
            Me(Me.tableCajaConsolaLineas.Turno_ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableCajaConsolaLineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCerrarTurnoNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.CerrarTurnoColumn)
        End Function

        Public Sub SetCerrarTurnoNull()
            Me(Me.tableCajaConsolaLineas.CerrarTurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCerrarCajaNull() As Boolean
            Return Me.IsNull(Me.tableCajaConsolaLineas.CerrarCajaColumn)
        End Function

        Public Sub SetCerrarCajaNull()
            Me(Me.tableCajaConsolaLineas.CerrarCajaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class CajaConsolaLineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CajaConsolaLineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CajaConsolaLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CajaConsolaLineasRow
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
