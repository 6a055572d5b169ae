Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_InformeEmailPersonalizadoCierre: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_InformeEmailPersonalizadoCierre
    Inherits Global.System.Data.DataSet

    Private tableConfig_InformeEmailPersonalizadoCierre As Config_InformeEmailPersonalizadoCierreDataTable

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
    Public ReadOnly Property Config_InformeEmailPersonalizadoCierre() As Config_InformeEmailPersonalizadoCierreDataTable
        Get
            Return Me.tableConfig_InformeEmailPersonalizadoCierre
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
        Dim cln As DsConfig_InformeEmailPersonalizadoCierre = CType(MyBase.Clone,DsConfig_InformeEmailPersonalizadoCierre)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_InformeEmailPersonalizadoCierre = CType(MyBase.Tables("Config_InformeEmailPersonalizadoCierre"),Config_InformeEmailPersonalizadoCierreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_InformeEmailPersonalizadoCierre) Is Nothing) Then
                Me.tableConfig_InformeEmailPersonalizadoCierre.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_InformeEmailPersonalizadoCierre"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_InformeEmailPersonalizadoCierre.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_InformeEmailPersonalizadoCierre = New Config_InformeEmailPersonalizadoCierreDataTable()
        MyBase.Tables.Add(Me.tableConfig_InformeEmailPersonalizadoCierre)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_InformeEmailPersonalizadoCierreRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_InformeEmailPersonalizadoCierreRowChangeEvent)

    Partial Public Class Config_InformeEmailPersonalizadoCierreDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_InformeEmailPersonalizadoCierreRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnImporteTotalCaja As Global.System.Data.DataColumn

        Private columnProduccionBarra As Global.System.Data.DataColumn

        Private columnProduccionMesa As Global.System.Data.DataColumn

        Private columnProduccionAlbaranes As Global.System.Data.DataColumn

        Private columnProduccionTotal As Global.System.Data.DataColumn

        Private columnInvitacionesBarra As Global.System.Data.DataColumn

        Private columnInvitacionesMesa As Global.System.Data.DataColumn

        Private columnInvitacionesTotal As Global.System.Data.DataColumn

        Private columnAnulacionesBarra As Global.System.Data.DataColumn

        Private columnAnulacionesMesa As Global.System.Data.DataColumn

        Private columnAnulacionesTotal As Global.System.Data.DataColumn

        Private columnVentasPorEmpleado As Global.System.Data.DataColumn

        Private columnResumenPorSalones As Global.System.Data.DataColumn

        Private columnEmail_Destinatario As Global.System.Data.DataColumn

        Private columnEfectivoCajonAutomatico As Global.System.Data.DataColumn

        Private columnResumenTotalCierresCentralizados As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_InformeEmailPersonalizadoCierre"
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

        Public ReadOnly Property ImporteTotalCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteTotalCaja
            End Get
        End Property

        Public ReadOnly Property ProduccionBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduccionBarra
            End Get
        End Property

        Public ReadOnly Property ProduccionMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduccionMesa
            End Get
        End Property

        Public ReadOnly Property ProduccionAlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduccionAlbaranes
            End Get
        End Property

        Public ReadOnly Property ProduccionTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduccionTotal
            End Get
        End Property

        Public ReadOnly Property InvitacionesBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesBarra
            End Get
        End Property

        Public ReadOnly Property InvitacionesMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesMesa
            End Get
        End Property

        Public ReadOnly Property InvitacionesTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesTotal
            End Get
        End Property

        Public ReadOnly Property AnulacionesBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionesBarra
            End Get
        End Property

        Public ReadOnly Property AnulacionesMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionesMesa
            End Get
        End Property

        Public ReadOnly Property AnulacionesTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionesTotal
            End Get
        End Property

        Public ReadOnly Property VentasPorEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVentasPorEmpleado
            End Get
        End Property

        Public ReadOnly Property ResumenPorSalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumenPorSalones
            End Get
        End Property

        Public ReadOnly Property Email_DestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Destinatario
            End Get
        End Property

        Public ReadOnly Property EfectivoCajonAutomaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfectivoCajonAutomatico
            End Get
        End Property

        Public ReadOnly Property ResumenTotalCierresCentralizadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumenTotalCierresCentralizados
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_InformeEmailPersonalizadoCierreRow
            Get
                Return CType(Me.Rows(index),Config_InformeEmailPersonalizadoCierreRow)
            End Get
        End Property

        Public Event Config_InformeEmailPersonalizadoCierreRowChanging As Config_InformeEmailPersonalizadoCierreRowChangeEventHandler

        Public Event Config_InformeEmailPersonalizadoCierreRowChanged As Config_InformeEmailPersonalizadoCierreRowChangeEventHandler

        Public Event Config_InformeEmailPersonalizadoCierreRowDeleting As Config_InformeEmailPersonalizadoCierreRowChangeEventHandler

        Public Event Config_InformeEmailPersonalizadoCierreRowDeleted As Config_InformeEmailPersonalizadoCierreRowChangeEventHandler

        Public Overloads Sub AddConfig_InformeEmailPersonalizadoCierreRow(ByVal row As Config_InformeEmailPersonalizadoCierreRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_InformeEmailPersonalizadoCierreRow(ByVal Terminal As Decimal, ByVal ImporteTotalCaja As Boolean, ByVal ProduccionBarra As Boolean, ByVal ProduccionMesa As Boolean, ByVal ProduccionAlbaranes As Boolean, ByVal ProduccionTotal As Boolean, ByVal InvitacionesBarra As Boolean, ByVal InvitacionesMesa As Boolean, ByVal InvitacionesTotal As Boolean, ByVal AnulacionesBarra As Boolean, ByVal AnulacionesMesa As Boolean, ByVal AnulacionesTotal As Boolean, ByVal VentasPorEmpleado As Boolean, ByVal ResumenPorSalones As Boolean, ByVal Email_Destinatario As String, ByVal EfectivoCajonAutomatico As Boolean, ByVal ResumenTotalCierresCentralizados As Boolean) As Config_InformeEmailPersonalizadoCierreRow
            Dim rowConfig_InformeEmailPersonalizadoCierreRow As Config_InformeEmailPersonalizadoCierreRow = CType(Me.NewRow,Config_InformeEmailPersonalizadoCierreRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, ImporteTotalCaja, ProduccionBarra, ProduccionMesa, ProduccionAlbaranes, ProduccionTotal, InvitacionesBarra, InvitacionesMesa, InvitacionesTotal, AnulacionesBarra, AnulacionesMesa, AnulacionesTotal, VentasPorEmpleado, ResumenPorSalones, Email_Destinatario, EfectivoCajonAutomatico, ResumenTotalCierresCentralizados}
            rowConfig_InformeEmailPersonalizadoCierreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_InformeEmailPersonalizadoCierreRow)
            Return rowConfig_InformeEmailPersonalizadoCierreRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_InformeEmailPersonalizadoCierreRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_InformeEmailPersonalizadoCierreRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_InformeEmailPersonalizadoCierreDataTable = CType(MyBase.Clone,Config_InformeEmailPersonalizadoCierreDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_InformeEmailPersonalizadoCierreDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnImporteTotalCaja = MyBase.Columns("ImporteTotalCaja")
            Me.columnProduccionBarra = MyBase.Columns("ProduccionBarra")
            Me.columnProduccionMesa = MyBase.Columns("ProduccionMesa")
            Me.columnProduccionAlbaranes = MyBase.Columns("ProduccionAlbaranes")
            Me.columnProduccionTotal = MyBase.Columns("ProduccionTotal")
            Me.columnInvitacionesBarra = MyBase.Columns("InvitacionesBarra")
            Me.columnInvitacionesMesa = MyBase.Columns("InvitacionesMesa")
            Me.columnInvitacionesTotal = MyBase.Columns("InvitacionesTotal")
            Me.columnAnulacionesBarra = MyBase.Columns("AnulacionesBarra")
            Me.columnAnulacionesMesa = MyBase.Columns("AnulacionesMesa")
            Me.columnAnulacionesTotal = MyBase.Columns("AnulacionesTotal")
            Me.columnVentasPorEmpleado = MyBase.Columns("VentasPorEmpleado")
            Me.columnResumenPorSalones = MyBase.Columns("ResumenPorSalones")
            Me.columnEmail_Destinatario = MyBase.Columns("Email_Destinatario")
            Me.columnEfectivoCajonAutomatico = MyBase.Columns("EfectivoCajonAutomatico")
            Me.columnResumenTotalCierresCentralizados = MyBase.Columns("ResumenTotalCierresCentralizados")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnImporteTotalCaja = New Global.System.Data.DataColumn("ImporteTotalCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteTotalCaja)
            Me.columnProduccionBarra = New Global.System.Data.DataColumn("ProduccionBarra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduccionBarra)
            Me.columnProduccionMesa = New Global.System.Data.DataColumn("ProduccionMesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduccionMesa)
            Me.columnProduccionAlbaranes = New Global.System.Data.DataColumn("ProduccionAlbaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduccionAlbaranes)
            Me.columnProduccionTotal = New Global.System.Data.DataColumn("ProduccionTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduccionTotal)
            Me.columnInvitacionesBarra = New Global.System.Data.DataColumn("InvitacionesBarra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesBarra)
            Me.columnInvitacionesMesa = New Global.System.Data.DataColumn("InvitacionesMesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesMesa)
            Me.columnInvitacionesTotal = New Global.System.Data.DataColumn("InvitacionesTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesTotal)
            Me.columnAnulacionesBarra = New Global.System.Data.DataColumn("AnulacionesBarra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionesBarra)
            Me.columnAnulacionesMesa = New Global.System.Data.DataColumn("AnulacionesMesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionesMesa)
            Me.columnAnulacionesTotal = New Global.System.Data.DataColumn("AnulacionesTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionesTotal)
            Me.columnVentasPorEmpleado = New Global.System.Data.DataColumn("VentasPorEmpleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentasPorEmpleado)
            Me.columnResumenPorSalones = New Global.System.Data.DataColumn("ResumenPorSalones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumenPorSalones)
            Me.columnEmail_Destinatario = New Global.System.Data.DataColumn("Email_Destinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Destinatario)
            Me.columnEfectivoCajonAutomatico = New Global.System.Data.DataColumn("EfectivoCajonAutomatico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfectivoCajonAutomatico)
            Me.columnResumenTotalCierresCentralizados = New Global.System.Data.DataColumn("ResumenTotalCierresCentralizados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumenTotalCierresCentralizados)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_InformeEmailPersonalizadoCierreRow() As Config_InformeEmailPersonalizadoCierreRow
            Return CType(Me.NewRow,Config_InformeEmailPersonalizadoCierreRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_InformeEmailPersonalizadoCierreRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_InformeEmailPersonalizadoCierreRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_InformeEmailPersonalizadoCierreRowChanged(Me, New Config_InformeEmailPersonalizadoCierreRowChangeEvent(CType(e.Row,Config_InformeEmailPersonalizadoCierreRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_InformeEmailPersonalizadoCierreRowChanging(Me, New Config_InformeEmailPersonalizadoCierreRowChangeEvent(CType(e.Row,Config_InformeEmailPersonalizadoCierreRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_InformeEmailPersonalizadoCierreRowDeleted(Me, New Config_InformeEmailPersonalizadoCierreRowChangeEvent(CType(e.Row,Config_InformeEmailPersonalizadoCierreRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_InformeEmailPersonalizadoCierreRowDeleting(Me, New Config_InformeEmailPersonalizadoCierreRowChangeEvent(CType(e.Row,Config_InformeEmailPersonalizadoCierreRow), e.Action))
        End Sub

        Public Sub RemoveConfig_InformeEmailPersonalizadoCierreRow(ByVal row As Config_InformeEmailPersonalizadoCierreRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_InformeEmailPersonalizadoCierreRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_InformeEmailPersonalizadoCierre As Config_InformeEmailPersonalizadoCierreDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_InformeEmailPersonalizadoCierre = CType(Me.Table,Config_InformeEmailPersonalizadoCierreDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.TerminalColumn) = value
            End Set
        End Property

        Public Property ImporteTotalCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ImporteTotalCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteTotalCaja' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ImporteTotalCajaColumn) = value
            End Set
        End Property

        Public Property ProduccionBarra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionBarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProduccionBarra' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionBarraColumn) = value
            End Set
        End Property

        Public Property ProduccionMesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionMesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProduccionMesa' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionMesaColumn) = value
            End Set
        End Property

        Public Property ProduccionAlbaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionAlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProduccionAlbaranes' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionAlbaranesColumn) = value
            End Set
        End Property

        Public Property ProduccionTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProduccionTotal' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ProduccionTotalColumn) = value
            End Set
        End Property

        Public Property InvitacionesBarra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.InvitacionesBarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesBarra' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.InvitacionesBarraColumn) = value
            End Set
        End Property

        Public Property InvitacionesMesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.InvitacionesMesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesMesa' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.InvitacionesMesaColumn) = value
            End Set
        End Property

        Public Property InvitacionesTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.InvitacionesTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesTotal' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.InvitacionesTotalColumn) = value
            End Set
        End Property

        Public Property AnulacionesBarra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.AnulacionesBarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnulacionesBarra' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.AnulacionesBarraColumn) = value
            End Set
        End Property

        Public Property AnulacionesMesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.AnulacionesMesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnulacionesMesa' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.AnulacionesMesaColumn) = value
            End Set
        End Property

        Public Property AnulacionesTotal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.AnulacionesTotalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnulacionesTotal' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.AnulacionesTotalColumn) = value
            End Set
        End Property

        Public Property VentasPorEmpleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.VentasPorEmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VentasPorEmpleado' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.VentasPorEmpleadoColumn) = value
            End Set
        End Property

        Public Property ResumenPorSalones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ResumenPorSalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResumenPorSalones' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ResumenPorSalonesColumn) = value
            End Set
        End Property

        Public Property Email_Destinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.Email_DestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Destinatario' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.Email_DestinatarioColumn) = value
            End Set
        End Property

        Public Property EfectivoCajonAutomatico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.EfectivoCajonAutomaticoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfectivoCajonAutomatico' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.EfectivoCajonAutomaticoColumn) = value
            End Set
        End Property

        Public Property ResumenTotalCierresCentralizados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ResumenTotalCierresCentralizadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResumenTotalCierresCentralizados' in table 'Config_InformeEmailPersonalizadoCierre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_InformeEmailPersonalizadoCierre.ResumenTotalCierresCentralizadosColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_InformeEmailPersonalizadoCierre.TerminalColumn)
        End Function
    End Class

    Public Class Config_InformeEmailPersonalizadoCierreRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_InformeEmailPersonalizadoCierreRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_InformeEmailPersonalizadoCierreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_InformeEmailPersonalizadoCierreRow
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
