Option Strict Off
Option Explicit On

' Typed DataSet DsConfigReservas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigReservas
    Inherits Global.System.Data.DataSet

    Private tableConfig_Reservas_Cabecera As Config_Reservas_CabeceraDataTable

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
    Public ReadOnly Property Config_Reservas_Cabecera() As Config_Reservas_CabeceraDataTable
        Get
            Return Me.tableConfig_Reservas_Cabecera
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
        Dim cln As DsConfigReservas = CType(MyBase.Clone,DsConfigReservas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Reservas_Cabecera = CType(MyBase.Tables("Config_Reservas_Cabecera"),Config_Reservas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Reservas_Cabecera) Is Nothing) Then
                Me.tableConfig_Reservas_Cabecera.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigReservas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigReservas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Reservas_Cabecera = New Config_Reservas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableConfig_Reservas_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_Reservas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Reservas_CabeceraRowChangeEvent)

    Partial Public Class Config_Reservas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Reservas_CabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnHora_inicial As Global.System.Data.DataColumn

        Private columnHora_Final As Global.System.Data.DataColumn

        Private columnIntervalo As Global.System.Data.DataColumn

        Private columnControl_Cantidad As Global.System.Data.DataColumn

        Private columnFechaActual_PorDefecto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Reservas_Cabecera"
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

        Public ReadOnly Property Hora_inicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_inicial
            End Get
        End Property

        Public ReadOnly Property Hora_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Final
            End Get
        End Property

        Public ReadOnly Property IntervaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo
            End Get
        End Property

        Public ReadOnly Property Control_CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Cantidad
            End Get
        End Property

        Public ReadOnly Property FechaActual_PorDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaActual_PorDefecto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Reservas_CabeceraRow
            Get
                Return CType(Me.Rows(index),Config_Reservas_CabeceraRow)
            End Get
        End Property

        Public Event Config_Reservas_CabeceraRowChanging As Config_Reservas_CabeceraRowChangeEventHandler

        Public Event Config_Reservas_CabeceraRowChanged As Config_Reservas_CabeceraRowChangeEventHandler

        Public Event Config_Reservas_CabeceraRowDeleting As Config_Reservas_CabeceraRowChangeEventHandler

        Public Event Config_Reservas_CabeceraRowDeleted As Config_Reservas_CabeceraRowChangeEventHandler

        Public Overloads Sub AddConfig_Reservas_CabeceraRow(ByVal row As Config_Reservas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_Reservas_CabeceraRow(ByVal Codigo As Decimal, ByVal Hora_inicial As Decimal, ByVal Hora_Final As Decimal, ByVal Intervalo As Decimal, ByVal Control_Cantidad As Decimal, ByVal FechaActual_PorDefecto As Boolean) As Config_Reservas_CabeceraRow
            Dim rowConfig_Reservas_CabeceraRow As Config_Reservas_CabeceraRow = CType(Me.NewRow,Config_Reservas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Hora_inicial, Hora_Final, Intervalo, Control_Cantidad, FechaActual_PorDefecto}
            rowConfig_Reservas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_Reservas_CabeceraRow)
            Return rowConfig_Reservas_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_Reservas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_Reservas_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Reservas_CabeceraDataTable = CType(MyBase.Clone,Config_Reservas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Reservas_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnHora_inicial = MyBase.Columns("Hora_inicial")
            Me.columnHora_Final = MyBase.Columns("Hora_Final")
            Me.columnIntervalo = MyBase.Columns("Intervalo")
            Me.columnControl_Cantidad = MyBase.Columns("Control_Cantidad")
            Me.columnFechaActual_PorDefecto = MyBase.Columns("FechaActual_PorDefecto")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnHora_inicial = New Global.System.Data.DataColumn("Hora_inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_inicial)
            Me.columnHora_Final = New Global.System.Data.DataColumn("Hora_Final", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Final)
            Me.columnIntervalo = New Global.System.Data.DataColumn("Intervalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo)
            Me.columnControl_Cantidad = New Global.System.Data.DataColumn("Control_Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Cantidad)
            Me.columnFechaActual_PorDefecto = New Global.System.Data.DataColumn("FechaActual_PorDefecto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaActual_PorDefecto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_Reservas_CabeceraRow() As Config_Reservas_CabeceraRow
            Return CType(Me.NewRow,Config_Reservas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Reservas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Reservas_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Reservas_CabeceraRowChanged(Me, New Config_Reservas_CabeceraRowChangeEvent(CType(e.Row,Config_Reservas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Reservas_CabeceraRowChanging(Me, New Config_Reservas_CabeceraRowChangeEvent(CType(e.Row,Config_Reservas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Reservas_CabeceraRowDeleted(Me, New Config_Reservas_CabeceraRowChangeEvent(CType(e.Row,Config_Reservas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Reservas_CabeceraRowDeleting(Me, New Config_Reservas_CabeceraRowChangeEvent(CType(e.Row,Config_Reservas_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveConfig_Reservas_CabeceraRow(ByVal row As Config_Reservas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Reservas_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Reservas_Cabecera As Config_Reservas_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Reservas_Cabecera = CType(Me.Table,Config_Reservas_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Reservas_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Reservas_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Hora_inicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Reservas_Cabecera.Hora_inicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_inicial' in table 'Config_Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Reservas_Cabecera.Hora_inicialColumn) = value
            End Set
        End Property

        Public Property Hora_Final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Reservas_Cabecera.Hora_FinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Final' in table 'Config_Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Reservas_Cabecera.Hora_FinalColumn) = value
            End Set
        End Property

        Public Property Intervalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Reservas_Cabecera.IntervaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intervalo' in table 'Config_Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Reservas_Cabecera.IntervaloColumn) = value
            End Set
        End Property

        Public Property Control_Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Reservas_Cabecera.Control_CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Cantidad' in table 'Config_Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Reservas_Cabecera.Control_CantidadColumn) = value
            End Set
        End Property

        Public Property FechaActual_PorDefecto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Reservas_Cabecera.FechaActual_PorDefectoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaActual_PorDefecto' in table 'Config_Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Reservas_Cabecera.FechaActual_PorDefectoColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_Reservas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Reservas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_Reservas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_Reservas_CabeceraRow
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
