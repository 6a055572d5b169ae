Option Strict Off
Option Explicit On

' The typed DataSet DsConfigLectorTarjetas: a terminal's card reader settings, as ConfigCardReaderForm binds them.
Partial Public Class DsConfigLectorTarjetas
    Inherits Global.System.Data.DataSet

    Private tableConfig_LectorTarjetas As Config_LectorTarjetasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_LectorTarjetas() As Config_LectorTarjetasDataTable
        Get
            Return Me.tableConfig_LectorTarjetas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigLectorTarjetas = CType(MyBase.Clone,DsConfigLectorTarjetas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_LectorTarjetas = CType(MyBase.Tables("Config_LectorTarjetas"),Config_LectorTarjetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_LectorTarjetas) Is Nothing) Then
                Me.tableConfig_LectorTarjetas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigLectorTarjetas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigLectorTarjetas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_LectorTarjetas = New Config_LectorTarjetasDataTable()
        MyBase.Tables.Add(Me.tableConfig_LectorTarjetas)
    End Sub

    Public Delegate Sub Config_LectorTarjetasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_LectorTarjetasRowChangeEvent)

    Partial Public Class Config_LectorTarjetasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_LectorTarjetasRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnPFN_Identificador As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_LectorTarjetas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property PFN_IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Identificador
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_LectorTarjetasRow
            Get
                Return CType(Me.Rows(index),Config_LectorTarjetasRow)
            End Get
        End Property

        Public Event Config_LectorTarjetasRowChanging As Config_LectorTarjetasRowChangeEventHandler

        Public Event Config_LectorTarjetasRowChanged As Config_LectorTarjetasRowChangeEventHandler

        Public Event Config_LectorTarjetasRowDeleting As Config_LectorTarjetasRowChangeEventHandler

        Public Event Config_LectorTarjetasRowDeleted As Config_LectorTarjetasRowChangeEventHandler

        Public Overloads Sub AddConfig_LectorTarjetasRow(ByVal row As Config_LectorTarjetasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_LectorTarjetasRow(ByVal Terminal As Decimal, ByVal PFN_Identificador As String) As Config_LectorTarjetasRow
            Dim rowConfig_LectorTarjetasRow As Config_LectorTarjetasRow = CType(Me.NewRow,Config_LectorTarjetasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, PFN_Identificador}
            rowConfig_LectorTarjetasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_LectorTarjetasRow)
            Return rowConfig_LectorTarjetasRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_LectorTarjetasRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_LectorTarjetasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_LectorTarjetasDataTable = CType(MyBase.Clone,Config_LectorTarjetasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_LectorTarjetasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnPFN_Identificador = MyBase.Columns("PFN_Identificador")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnPFN_Identificador = New Global.System.Data.DataColumn("PFN_Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Identificador)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_LectorTarjetasRow() As Config_LectorTarjetasRow
            Return CType(Me.NewRow,Config_LectorTarjetasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_LectorTarjetasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_LectorTarjetasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_LectorTarjetasRowChanged(Me, New Config_LectorTarjetasRowChangeEvent(CType(e.Row,Config_LectorTarjetasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_LectorTarjetasRowChanging(Me, New Config_LectorTarjetasRowChangeEvent(CType(e.Row,Config_LectorTarjetasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_LectorTarjetasRowDeleted(Me, New Config_LectorTarjetasRowChangeEvent(CType(e.Row,Config_LectorTarjetasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_LectorTarjetasRowDeleting(Me, New Config_LectorTarjetasRowChangeEvent(CType(e.Row,Config_LectorTarjetasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_LectorTarjetasRow(ByVal row As Config_LectorTarjetasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_LectorTarjetasRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_LectorTarjetas As Config_LectorTarjetasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_LectorTarjetas = CType(Me.Table,Config_LectorTarjetasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_LectorTarjetas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_LectorTarjetas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_LectorTarjetas.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_LectorTarjetas.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableConfig_LectorTarjetas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PFN_Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_LectorTarjetas.PFN_IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PFN_Identificador' in table 'Config_LectorTarjetas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_LectorTarjetas.PFN_IdentificadorColumn) = value
            End Set
        End Property

        Public Function IsPFN_IdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableConfig_LectorTarjetas.PFN_IdentificadorColumn)
        End Function

        Public Sub SetPFN_IdentificadorNull()
            Me(Me.tableConfig_LectorTarjetas.PFN_IdentificadorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Config_LectorTarjetasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_LectorTarjetasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_LectorTarjetasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_LectorTarjetasRow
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
