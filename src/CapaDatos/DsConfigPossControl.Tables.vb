Option Strict Off
Option Explicit On

' The typed DataSet DsConfigPossControl: a terminal's PossControl link settings, as ConfigPossControlForm binds them.
Partial Public Class DsConfigPossControl
    Inherits Global.System.Data.DataSet

    Private tableConfig_PossControl As Config_PossControlDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_PossControl() As Config_PossControlDataTable
        Get
            Return Me.tableConfig_PossControl
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigPossControl = CType(MyBase.Clone,DsConfigPossControl)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_PossControl = CType(MyBase.Tables("Config_PossControl"),Config_PossControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PossControl) Is Nothing) Then
                Me.tableConfig_PossControl.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPossControl"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPossControl.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PossControl = New Config_PossControlDataTable()
        MyBase.Tables.Add(Me.tableConfig_PossControl)
    End Sub

    Public Delegate Sub Config_PossControlRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PossControlRowChangeEvent)

    Partial Public Class Config_PossControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PossControlRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnPuerto As Global.System.Data.DataColumn
        Private columnActivar_Enlace_PossControl As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PossControl"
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

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property Activar_Enlace_PossControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Enlace_PossControl
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PossControlRow
            Get
                Return CType(Me.Rows(index),Config_PossControlRow)
            End Get
        End Property

        Public Event Config_PossControlRowChanging As Config_PossControlRowChangeEventHandler

        Public Event Config_PossControlRowChanged As Config_PossControlRowChangeEventHandler

        Public Event Config_PossControlRowDeleting As Config_PossControlRowChangeEventHandler

        Public Event Config_PossControlRowDeleted As Config_PossControlRowChangeEventHandler

        Public Overloads Sub AddConfig_PossControlRow(ByVal row As Config_PossControlRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PossControlRow(ByVal Terminal As Decimal, ByVal Puerto As Decimal, ByVal Activar_Enlace_PossControl As Boolean) As Config_PossControlRow
            Dim rowConfig_PossControlRow As Config_PossControlRow = CType(Me.NewRow,Config_PossControlRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Puerto, Activar_Enlace_PossControl}
            rowConfig_PossControlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PossControlRow)
            Return rowConfig_PossControlRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_PossControlRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_PossControlRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PossControlDataTable = CType(MyBase.Clone,Config_PossControlDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PossControlDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnActivar_Enlace_PossControl = MyBase.Columns("Activar_Enlace_PossControl")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnActivar_Enlace_PossControl = New Global.System.Data.DataColumn("Activar_Enlace_PossControl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Enlace_PossControl)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_PossControlRow() As Config_PossControlRow
            Return CType(Me.NewRow,Config_PossControlRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PossControlRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PossControlRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PossControlRowChanged(Me, New Config_PossControlRowChangeEvent(CType(e.Row,Config_PossControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PossControlRowChanging(Me, New Config_PossControlRowChangeEvent(CType(e.Row,Config_PossControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PossControlRowDeleted(Me, New Config_PossControlRowChangeEvent(CType(e.Row,Config_PossControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PossControlRowDeleting(Me, New Config_PossControlRowChangeEvent(CType(e.Row,Config_PossControlRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PossControlRow(ByVal row As Config_PossControlRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PossControlRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_PossControl As Config_PossControlDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PossControl = CType(Me.Table,Config_PossControlDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PossControl.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_PossControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PossControl.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PossControl.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableConfig_PossControl.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PossControl.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'Config_PossControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PossControl.PuertoColumn) = value
            End Set
        End Property

        Public Function IsPuertoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PossControl.PuertoColumn)
        End Function

        Public Sub SetPuertoNull()
            Me(Me.tableConfig_PossControl.PuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activar_Enlace_PossControl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PossControl.Activar_Enlace_PossControlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Enlace_PossControl' in table 'Config_PossControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PossControl.Activar_Enlace_PossControlColumn) = value
            End Set
        End Property

        Public Function IsActivar_Enlace_PossControlNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PossControl.Activar_Enlace_PossControlColumn)
        End Function

        Public Sub SetActivar_Enlace_PossControlNull()
            Me(Me.tableConfig_PossControl.Activar_Enlace_PossControlColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Config_PossControlRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_PossControlRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PossControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PossControlRow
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
