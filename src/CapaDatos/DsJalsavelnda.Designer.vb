Option Strict Off
Option Explicit On

' Typed DataSet DsJalsavelnda: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsJalsavelnda
    Inherits Global.System.Data.DataSet

    Private tableJalsavelnda_Mensajes As Jalsavelnda_MensajesDataTable
    Private tableSesionesAbiertas As SesionesAbiertasDataTable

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
    Public ReadOnly Property Jalsavelnda_Mensajes() As Jalsavelnda_MensajesDataTable
        Get
            Return Me.tableJalsavelnda_Mensajes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SesionesAbiertas() As SesionesAbiertasDataTable
        Get
            Return Me.tableSesionesAbiertas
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
        Dim cln As DsJalsavelnda = CType(MyBase.Clone,DsJalsavelnda)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableJalsavelnda_Mensajes = CType(MyBase.Tables("Jalsavelnda_Mensajes"),Jalsavelnda_MensajesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJalsavelnda_Mensajes) Is Nothing) Then
                Me.tableJalsavelnda_Mensajes.InitVars
            End If
        End If
        Me.tableSesionesAbiertas = CType(MyBase.Tables("SesionesAbiertas"),SesionesAbiertasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSesionesAbiertas) Is Nothing) Then
                Me.tableSesionesAbiertas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsJalsavelnda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsJalsavelnda.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableJalsavelnda_Mensajes = New Jalsavelnda_MensajesDataTable()
        MyBase.Tables.Add(Me.tableJalsavelnda_Mensajes)
        Me.tableSesionesAbiertas = New SesionesAbiertasDataTable()
        MyBase.Tables.Add(Me.tableSesionesAbiertas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Jalsavelnda_MensajesRowChangeEventHandler(ByVal sender As Object, ByVal e As Jalsavelnda_MensajesRowChangeEvent)

    Partial Public Class Jalsavelnda_MensajesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Jalsavelnda_MensajesRow)

        Private columnCodigo_Terminal As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnFechaHora As Global.System.Data.DataColumn

        Private columnLeido As Global.System.Data.DataColumn

        Private columnMensaje As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Jalsavelnda_Mensajes"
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

        Public ReadOnly Property Codigo_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Terminal
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property FechaHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHora
            End Get
        End Property

        Public ReadOnly Property LeidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeido
            End Get
        End Property

        Public ReadOnly Property MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensaje
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Jalsavelnda_MensajesRow
            Get
                Return CType(Me.Rows(index),Jalsavelnda_MensajesRow)
            End Get
        End Property

        Public Event Jalsavelnda_MensajesRowChanging As Jalsavelnda_MensajesRowChangeEventHandler

        Public Event Jalsavelnda_MensajesRowChanged As Jalsavelnda_MensajesRowChangeEventHandler

        Public Event Jalsavelnda_MensajesRowDeleting As Jalsavelnda_MensajesRowChangeEventHandler

        Public Event Jalsavelnda_MensajesRowDeleted As Jalsavelnda_MensajesRowChangeEventHandler

        Public Overloads Sub AddJalsavelnda_MensajesRow(ByVal row As Jalsavelnda_MensajesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddJalsavelnda_MensajesRow(ByVal Codigo_Terminal As Integer, ByVal Tipo As Integer, ByVal Salon As Integer, ByVal Mesa As Integer, ByVal FechaHora As Date, ByVal Leido As Boolean, ByVal Mensaje As String) As Jalsavelnda_MensajesRow
            Dim rowJalsavelnda_MensajesRow As Jalsavelnda_MensajesRow = CType(Me.NewRow,Jalsavelnda_MensajesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo_Terminal, Tipo, Salon, Mesa, FechaHora, Leido, Mensaje}
            rowJalsavelnda_MensajesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJalsavelnda_MensajesRow)
            Return rowJalsavelnda_MensajesRow
        End Function

        Public Function FindByCodigo_TerminalFechaHoraMesaSalonTipo(ByVal Codigo_Terminal As Integer, ByVal FechaHora As Date, ByVal Mesa As Integer, ByVal Salon As Integer, ByVal Tipo As Integer) As Jalsavelnda_MensajesRow
            Return CType(Me.Rows.Find(New Object() {Codigo_Terminal, FechaHora, Mesa, Salon, Tipo}),Jalsavelnda_MensajesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Jalsavelnda_MensajesDataTable = CType(MyBase.Clone,Jalsavelnda_MensajesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Jalsavelnda_MensajesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Terminal = MyBase.Columns("Codigo_Terminal")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnFechaHora = MyBase.Columns("FechaHora")
            Me.columnLeido = MyBase.Columns("Leido")
            Me.columnMensaje = MyBase.Columns("Mensaje")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Terminal = New Global.System.Data.DataColumn("Codigo_Terminal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Terminal)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnFechaHora = New Global.System.Data.DataColumn("FechaHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHora)
            Me.columnLeido = New Global.System.Data.DataColumn("Leido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeido)
            Me.columnMensaje = New Global.System.Data.DataColumn("Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensaje)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo_Terminal, Me.columnFechaHora, Me.columnMesa, Me.columnSalon, Me.columnTipo}, true))
            Me.columnCodigo_Terminal.AllowDBNull = false
            Me.columnFechaHora.AllowDBNull = false
            Me.columnMesa.AllowDBNull = false
            Me.columnSalon.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewJalsavelnda_MensajesRow() As Jalsavelnda_MensajesRow
            Return CType(Me.NewRow,Jalsavelnda_MensajesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Jalsavelnda_MensajesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Jalsavelnda_MensajesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Jalsavelnda_MensajesRowChanged(Me, New Jalsavelnda_MensajesRowChangeEvent(CType(e.Row,Jalsavelnda_MensajesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Jalsavelnda_MensajesRowChanging(Me, New Jalsavelnda_MensajesRowChangeEvent(CType(e.Row,Jalsavelnda_MensajesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Jalsavelnda_MensajesRowDeleted(Me, New Jalsavelnda_MensajesRowChangeEvent(CType(e.Row,Jalsavelnda_MensajesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Jalsavelnda_MensajesRowDeleting(Me, New Jalsavelnda_MensajesRowChangeEvent(CType(e.Row,Jalsavelnda_MensajesRow), e.Action))
        End Sub

        Public Sub RemoveJalsavelnda_MensajesRow(ByVal row As Jalsavelnda_MensajesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Jalsavelnda_MensajesRow
        Inherits Global.System.Data.DataRow

        Private tableJalsavelnda_Mensajes As Jalsavelnda_MensajesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJalsavelnda_Mensajes = CType(Me.Table,Jalsavelnda_MensajesDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJalsavelnda_Mensajes.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Jalsavelnda_Mensajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJalsavelnda_Mensajes.TipoColumn) = value
            End Set
        End Property

        Public Property Salon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJalsavelnda_Mensajes.SalonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Jalsavelnda_Mensajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJalsavelnda_Mensajes.SalonColumn) = value
            End Set
        End Property

        Public Property Mesa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJalsavelnda_Mensajes.MesaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'Jalsavelnda_Mensajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJalsavelnda_Mensajes.MesaColumn) = value
            End Set
        End Property

        Public Property FechaHora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJalsavelnda_Mensajes.FechaHoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaHora' in table 'Jalsavelnda_Mensajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJalsavelnda_Mensajes.FechaHoraColumn) = value
            End Set
        End Property

        Public Property Leido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJalsavelnda_Mensajes.LeidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leido' in table 'Jalsavelnda_Mensajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJalsavelnda_Mensajes.LeidoColumn) = value
            End Set
        End Property

        Public Property Mensaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableJalsavelnda_Mensajes.MensajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mensaje' in table 'Jalsavelnda_Mensajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJalsavelnda_Mensajes.MensajeColumn) = value
            End Set
        End Property
    End Class

    Public Class Jalsavelnda_MensajesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Jalsavelnda_MensajesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Jalsavelnda_MensajesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Jalsavelnda_MensajesRow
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
    Public Delegate Sub SesionesAbiertasRowChangeEventHandler(ByVal sender As Object, ByVal e As SesionesAbiertasRowChangeEvent)

    Partial Public Class SesionesAbiertasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SesionesAbiertasRow)
        Private columnIdSesion As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SesionesAbiertas"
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

        Public ReadOnly Property IdSesionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSesion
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SesionesAbiertasRow
            Get
                Return CType(Me.Rows(index),SesionesAbiertasRow)
            End Get
        End Property

        Public Event SesionesAbiertasRowChanging As SesionesAbiertasRowChangeEventHandler

        Public Event SesionesAbiertasRowChanged As SesionesAbiertasRowChangeEventHandler

        Public Event SesionesAbiertasRowDeleting As SesionesAbiertasRowChangeEventHandler

        Public Event SesionesAbiertasRowDeleted As SesionesAbiertasRowChangeEventHandler

        Public Overloads Sub AddSesionesAbiertasRow(ByVal row As SesionesAbiertasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSesionesAbiertasRow(ByVal IdSesion As String, ByVal Terminal As Decimal, ByVal Fecha As Date) As SesionesAbiertasRow
            Dim rowSesionesAbiertasRow As SesionesAbiertasRow = CType(Me.NewRow,SesionesAbiertasRow)
            Dim columnValuesArray() As Object = New Object() {IdSesion, Terminal, Fecha}
            rowSesionesAbiertasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSesionesAbiertasRow)
            Return rowSesionesAbiertasRow
        End Function

        Public Function FindByIdSesion(ByVal IdSesion As String) As SesionesAbiertasRow
            Return CType(Me.Rows.Find(New Object() {IdSesion}),SesionesAbiertasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SesionesAbiertasDataTable = CType(MyBase.Clone,SesionesAbiertasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SesionesAbiertasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdSesion = MyBase.Columns("IdSesion")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnIdSesion = New Global.System.Data.DataColumn("IdSesion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSesion)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdSesion}, true))
            Me.columnIdSesion.AllowDBNull = false
        End Sub

        Public Function NewSesionesAbiertasRow() As SesionesAbiertasRow
            Return CType(Me.NewRow,SesionesAbiertasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SesionesAbiertasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SesionesAbiertasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SesionesAbiertasRowChanged(Me, New SesionesAbiertasRowChangeEvent(CType(e.Row,SesionesAbiertasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SesionesAbiertasRowChanging(Me, New SesionesAbiertasRowChangeEvent(CType(e.Row,SesionesAbiertasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SesionesAbiertasRowDeleted(Me, New SesionesAbiertasRowChangeEvent(CType(e.Row,SesionesAbiertasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SesionesAbiertasRowDeleting(Me, New SesionesAbiertasRowChangeEvent(CType(e.Row,SesionesAbiertasRow), e.Action))
        End Sub

        Public Sub RemoveSesionesAbiertasRow(ByVal row As SesionesAbiertasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SesionesAbiertasRow
        Inherits Global.System.Data.DataRow
        Private tableSesionesAbiertas As SesionesAbiertasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSesionesAbiertas = CType(Me.Table,SesionesAbiertasDataTable)
        End Sub

        Public Property IdSesion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSesionesAbiertas.IdSesionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdSesion' in table 'SesionesAbiertas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSesionesAbiertas.IdSesionColumn) = value
            End Set
        End Property

        Public Function IsIdSesionNull() As Boolean
            Return Me.IsNull(Me.tableSesionesAbiertas.IdSesionColumn)
        End Function

        Public Sub SetIdSesionNull()
            Me(Me.tableSesionesAbiertas.IdSesionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSesionesAbiertas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'SesionesAbiertas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSesionesAbiertas.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableSesionesAbiertas.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableSesionesAbiertas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSesionesAbiertas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'SesionesAbiertas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSesionesAbiertas.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableSesionesAbiertas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableSesionesAbiertas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SesionesAbiertasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SesionesAbiertasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SesionesAbiertasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SesionesAbiertasRow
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
